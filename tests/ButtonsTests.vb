Imports System.Configuration
Imports System.IO

Public Class ButtonsTests

    <Fact>
    Public Sub ExitClosesTheWindow()
        Dim form As New Form1()
        form.Show()
        ' Closing a form that was opened with Show disposes it, so IsDisposed shows that Button36
        ' closed the window.
        form.Button36.PerformClick()
        Assert.True(form.IsDisposed)
    End Sub

    'The browser is a recorder that xdg-open runs through BROWSER; the page is looked for from the repository's root.
    <Fact>
    Public Sub DonateOpensTheConfiguredAddressInTheBrowser()
        ' A fresh random folder keeps a record left by an earlier run from satisfying the wait
        ' below.
        Dim folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(folder)
        Dim recorder As String = Path.Combine(folder, "browser.sh")
        Dim record As String = Path.Combine(folder, "opened.txt")
        ' The script writes its first argument, the address xdg-open passes on, and echo ends it
        ' with a newline that tells the wait the write is complete.
        File.WriteAllText(recorder, "#!/bin/sh" & vbLf & "echo ""$1"" > " & record & vbLf)
        Process.Start("chmod", "+x " & recorder).WaitForExit()
        Dim oldFolder As String = Environment.CurrentDirectory
        Environment.CurrentDirectory = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../.."))
        Environment.SetEnvironmentVariable("BROWSER", recorder)
        Try
            Using form As New Form1()
                form.Show()
                form.Button38.PerformClick()
            End Using
            Dim waited As New Stopwatch()
            waited.Start()
            ' AndAlso binds before OrElse, so the loop ends once the record holds a full line or
            ' after 10000 ms; on a timeout with no file, the read below throws and the test fails.
            Do Until File.Exists(record) AndAlso File.ReadAllText(record).Contains(vbLf) OrElse waited.ElapsedMilliseconds > 10000
                Threading.Thread.Sleep(100)
            Loop
            ' Trim drops echo's newline, and the opened address must end with the DonateUrl from
            ' the app settings.
            Assert.EndsWith(ConfigurationManager.AppSettings("DonateUrl"), File.ReadAllText(record).Trim())
        Finally
            Environment.CurrentDirectory = oldFolder
            Environment.SetEnvironmentVariable("BROWSER", Nothing)
        End Try
    End Sub

End Class
