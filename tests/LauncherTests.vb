Imports System.IO
Imports System.Windows.Forms
Imports _8051__開發平台
Imports _8051__開發平台.My
Imports Xunit

' 每個測試在自己的暫存工作資料夾裡跑（Mono 把 C:\... 當成工作資料夾裡的檔名）
Public Class LauncherTests
    Implements IDisposable

    ''' <summary>
    ''' The original working directory is kept so that Dispose can step out of the work folder
    ''' before deleting it.
    ''' </summary>
    Private ReadOnly home As String = Directory.GetCurrentDirectory()
    Private ReadOnly work As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    Private ReadOnly laidOut As New List(Of String)

    Public Sub New()
        Directory.CreateDirectory(work)
        Directory.SetCurrentDirectory(work)
        ' These placeholder settings are what Form2 shows on load, and
        ' SavedSettingsStartTheProgrammingTool asserts that first line.
        File.WriteAllText("C:\Funny8051\PULL_IN.txt", "/nowhere/burn" & vbLf & "/nowhere" & vbLf)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Directory.SetCurrentDirectory(home)
        ' Only top folders that Launcher created are listed here, so folders that already existed,
        ' such as the temp root above work, are left in place.
        For Each top In laidOut
            Directory.Delete(top, True)
        Next
        Directory.Delete(work, True)
    End Sub

    ' 放一個只留下記號的小程式；/Keil、/FCOM 底下的在測試後移除
    Private Sub Launcher(ByVal file As String)
        ' For "/Keil/UV3/Uv3.exe", Split gives "", "Keil", "UV3", "Uv3.exe", so element 1 makes
        ' top "/Keil".
        Dim top As String = "/" & file.Split("/"c)(1)
        If Not Directory.Exists(top) Then laidOut.Add(top)
        Directory.CreateDirectory(Path.GetDirectoryName(file))
        ' The script appends its own path to launched.log in its working directory, which is how
        ' Launched learns which program ran.
        IO.File.WriteAllText(file, "#!/bin/sh" & vbLf & "echo ""$0"" >> launched.log" & vbLf)
        ' The test waits for chmod so the script is executable before any form tries to start it.
        Process.Start(New ProcessStartInfo("chmod", "+x " & file) With {.UseShellExecute = False}).WaitForExit()
    End Sub

    Private Function Launched() As String
        Dim log As String = ""
        ' The launched process writes the log asynchronously, so this polls 100 times at 100 ms,
        ' about ten seconds, and returns "" if nothing ever appears.
        For i = 1 To 100
            If File.Exists("launched.log") Then log = File.ReadAllText("launched.log")
            If log <> "" Then Exit For
            Threading.Thread.Sleep(100)
        Next
        Return log
    End Function

    <Fact>
    Public Sub MainWindowShowsTheVersionsItFinds()
        Dim none As New Form1()
        none.Show()
        Assert.Equal("找不到Keil C", none.TextBox2.Text)
        Assert.Equal("不存在", none.TextBox3.Text)
        none.Close()

        ' Empty files are enough here, because the assertions below expect existence alone to
        ' count and the first changlog line to become the version.
        File.WriteAllText("C:\Keil\UV3\Uv3.exe", "")
        File.WriteAllText("C:\Keil\UV4\Uv4.exe", "")
        File.WriteAllText("C:\FCOM\UART.exe", "")
        File.WriteAllText("C:\FCOM\changlog.txt", "V9.9" & vbLf & "older" & vbLf)
        Dim both As New Form1()
        both.Show()
        Assert.Equal("V3, V4", both.TextBox2.Text)
        Assert.Equal("V9.9", both.TextBox3.Text)
        both.Close()

        File.Delete("C:\Keil\UV3\Uv3.exe")
        Dim v4 As New Form1()
        v4.Show()
        Assert.Equal("V4", v4.TextBox2.Text)
        v4.Close()
    End Sub

    <Fact>
    Public Sub SavedSettingsStartTheProgrammingTool()
        Dim burner As String = Path.Combine(work, "burn.sh")
        Launcher(burner)
        ' This is the default instance, and Form2's FormClosed shows the default Form1, which is
        ' read back below.
        Dim settings As Form2 = MyProject.Forms.Form2
        settings.Show()
        Assert.Equal("/nowhere/burn", settings.TextBox1.Text)
        settings.TextBox1.Text = burner
        settings.TextBox2.Text = work
        settings.Button1.PerformClick()

        Assert.Equal({burner, work}, File.ReadAllLines("C:\Funny8051\PULL_IN.txt"))
        Dim main As Form1 = MyProject.Forms.Form1
        Assert.True(main.Visible)
        main.Button1.PerformClick()
        Assert.Contains(burner, Launched())
        main.Close()
    End Sub

    <Fact>
    Public Sub KeilStartsTheChosenVersion()
        ' The C:\ files in the working folder decide which versions are detected, while the
        ' scripts under /Keil record which executable is actually started.
        File.WriteAllText("C:\Keil\UV3\Uv3.exe", "")
        File.WriteAllText("C:\Keil\UV4\Uv4.exe", "")
        Launcher("/Keil/UV3/Uv3.exe")
        Launcher("/Keil/UV4/Uv4.exe")
        Dim chooser As Form3 = MyProject.Forms.Form3
        ' Button2 is clicked once the default chooser appears, which selects UV4 without user
        ' input.
        AddHandler chooser.Shown, Sub() chooser.Button2.PerformClick()
        Dim main As New Form1()
        main.Show()
        main.Button2.PerformClick()
        Assert.Equal("/Keil/UV4/Uv4.exe" & vbLf, Launched())

        ' 只剩一個版本時直接啟動
        File.Delete("launched.log")
        ' The old log is deleted first so that Launched waits for new output, and with Uv4 gone,
        ' UV3 is expected to start without the chooser.
        File.Delete("C:\Keil\UV4\Uv4.exe")
        main.Button2.PerformClick()
        Assert.Equal("/Keil/UV3/Uv3.exe" & vbLf, Launched())
    End Sub

    <Fact>
    Public Sub Rs232ButtonStartsFcom()
        File.WriteAllText("C:\FCOM\UART.exe", "")
        Launcher("/FCOM/UART.exe")
        Dim main As New Form1()
        main.Show()
        main.Button3.PerformClick()
        Assert.Equal("/FCOM/UART.exe" & vbLf, Launched())
    End Sub

    <Fact>
    Public Sub ExampleSiteLinkOpensTheSite()
        ' The script path ends with the link's host and path, which the assertion then looks for
        ' in the log.
        Launcher(Path.Combine(work, "http:/www.mcu-examples.example/8051"))
        Dim main As New Form1()
        ' OnLinkClicked is protected, so reflection raises it with the first link, the same way a
        ' real click would.
        GetType(LinkLabel).GetMethod("OnLinkClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance) _
            .Invoke(main.LinkLabel1, {New LinkLabelLinkClickedEventArgs(main.LinkLabel1.Links(0))})
        Assert.Contains("www.mcu-examples.example/8051", Launched())
    End Sub
End Class
