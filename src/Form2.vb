Imports System.IO

Public Class Form2

    Private Sub Form2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' 設定檔第一行是燒錄程式，第二行是專案放置處
        Dim FileStream As New System.IO.StreamReader("C:\Funny8051\PULL_IN.txt")
        TextBox1.Text = FileStream.ReadLine
        TextBox2.Text = FileStream.ReadLine
        FileStream.Close()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim FileStream As New System.IO.StreamWriter("C:\Funny8051\PULL_IN.txt")
        FileStream.WriteLine(TextBox1.Text)
        FileStream.WriteLine(TextBox2.Text)
        FileStream.Close()
        Me.Close()
    End Sub

    Private Sub Form2_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Form1.Show()  '主畫面已隱藏，關閉時叫回來
    End Sub
End Class
