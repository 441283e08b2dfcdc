''' <summary>
''' Starts the UV3 or the UV4 executable from a fixed path, depending on which button is clicked,
''' then closes itself.
''' </summary>
Public Class Form3

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Process.Start("C:\Keil\UV3\Uv3.exe")
        Me.Close()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Process.Start("C:\Keil\UV4\Uv4.exe")
        Me.Close()
    End Sub
End Class
