Imports System.IO

Public Class Form2

    Private Sub Form2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' 設定檔第一行是燒錄程式，第二行是專案放置處
        Dim reader As New System.IO.StreamReader("C:\Funny8051\PULL_IN.txt")
        TextBox1.Text = reader.ReadLine
        TextBox2.Text = reader.ReadLine
        reader.Close()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' The StreamWriter replaces the whole file, so these two lines become exactly what Load
        ' reads next time.
        Dim writer As New System.IO.StreamWriter("C:\Funny8051\PULL_IN.txt")
        writer.WriteLine(TextBox1.Text)
        writer.WriteLine(TextBox2.Text)
        writer.Close()
        ' Closing raises FormClosed below, so saving always ends with the main window shown again.
        Me.Close()
    End Sub

    Private Sub Form2_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Form1.Show()  '主畫面已隱藏，關閉時叫回來
    End Sub
End Class
