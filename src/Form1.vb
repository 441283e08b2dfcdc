' Launcher window for 8051 development tools. Its buttons start the Keil IDE, a flashing program
' and the FCOM serial tool, and a link opens the project folder. The flasher path and the project
' folder come from the first and second lines of C:\Funny8051\PULL_IN.txt. On load it reports
' which Keil versions and which FCOM build are present. If that settings file holds four bytes or
' fewer, it shows Form2 modally before hiding itself.
Imports System.IO

Public Class Form1

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click

        ' When both Keil versions exist, Form3 is shown modally to choose one; otherwise whichever
        ' single version exists is started, and nothing happens if neither does.
        If (File.Exists("C:\Keil\UV3\Uv3.exe") And File.Exists("C:\Keil\UV4\Uv4.exe")) Then

            Form3.ShowDialog()

        Else

            If File.Exists("C:\Keil\UV3\Uv3.exe") Then
                Process.Start("C:\Keil\UV3\Uv3.exe")
                Return
            End If

            If File.Exists("C:\Keil\UV4\Uv4.exe") Then
                Process.Start("C:\Keil\UV4\Uv4.exe")
                Return
            End If

        End If

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Only the first line of the settings file is read here, and it is used as the flasher's
        ' executable path.
        Dim reader As New System.IO.StreamReader("C:\Funny8051\PULL_IN.txt")
        Dim str As String = reader.ReadLine
        reader.Close()

        If File.Exists(str) Then
            Process.Start(str)
        Else
            MsgBox("找不到燒錄程式，請確定設定檔是否有設定正確")
        End If
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click

        If File.Exists("C:\FCOM\UART.exe") Then
            Process.Start("C:\FCOM\UART.exe")
        Else
            MsgBox("請安裝FCOM")

        End If

    End Sub

    Private Sub 關閉程式ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 關閉程式ToolStripMenuItem.Click

        Me.Close()
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked

        Process.Start("http://www.mcu-examples.example/8051")  '導到網頁
    End Sub

    Private Sub 設定檔ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 設定檔ToolStripMenuItem.Click
        ' Unlike the first-run path in Form1_Load, Form2 is opened non-modally here, so this
        ' handler returns at once.
        Form2.Show()
        Me.Hide()
    End Sub


    Private Sub LinkLabel3_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        Dim reader As New System.IO.StreamReader("C:\Funny8051\PULL_IN.txt")
        Dim str As String
        ' The first line is read and discarded so the second line, the project folder, can be
        ' taken.
        reader.ReadLine()
        str = reader.ReadLine
        reader.Close()
        If Directory.Exists(str) Then
            Process.Start(str)
        Else
            MsgBox("找不到專案放置處，請確定設定檔是否有設定正確")
        End If


    End Sub

    Private Sub NotifyIcon1_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles NotifyIcon1.MouseDoubleClick

    End Sub


    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim reader As StreamReader


        If File.Exists("C:\Keil\UV3\Uv3.exe") Then
            TextBox2.Text = "V3"
        End If

        If File.Exists("C:\Keil\UV4\Uv4.exe") Then
            ' With both versions installed this gives "V3, V4"; with only UV4 it gives "V4".
            TextBox2.Text = If(TextBox2.Text = "", "V4", TextBox2.Text & ", V4")
        End If

        If (TextBox2.Text.Length <= 0) Then
            TextBox2.Text = "找不到Keil C"

        End If


        ' The first line of the FCOM change log is shown as the installed FCOM build.
        If (File.Exists("C:\FCOM\changlog.txt") And File.Exists("C:\FCOM\UART.exe")) Then
            reader = New System.IO.StreamReader("C:\FCOM\changlog.txt")
            TextBox3.Text = reader.ReadLine
            reader.Close()
        Else
            TextBox3.Text = "不存在"

        End If

        ' A settings file of four bytes or fewer is treated as never configured.
        If (FileLen("C:\Funny8051\PULL_IN.txt") <= 4) Then
            MsgBox("第一次使用，請先設定設定檔")
            Form2.ShowDialog()

            ' This runs only after the modal Form2 has closed.
            Hide()
        End If

    End Sub


    Private Sub Label3_Click(sender As Object, e As EventArgs) Handles Label3.Click

    End Sub


    Private Sub LinkLabel2_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        MsgBox("尚未開放，敬請期待")
    End Sub
End Class
