Imports System.Threading

''' <summary>The program started the way README starts it, in a process of its own.</summary>
Public Class StartTests
    ''' <summary>
    ''' This is the test output folder, where ElreVex.exe is run and where its User Data folder is
    ''' expected.
    ''' </summary>
    Private Shared ReadOnly Folder As String = AppDomain.CurrentDomain.BaseDirectory
    ''' <summary>
    ''' Each visited page title has one file here. The file is named after the title and holds the
    ''' address that was loaded.
    ''' </summary>
    Private Shared ReadOnly History As String = Path.Combine(Folder, "User Data", "History")

    Private Shared Function Launch(ParamArray args As String()) As Process
        ' Runs the program under mono. The program path is quoted, but args are joined with plain
        ' spaces, so each argument must contain no space.
        Dim info As New ProcessStartInfo("mono", """" & Path.Combine(Folder, "ElreVex.exe") & """ " & String.Join(" ", args))
        info.UseShellExecute = False
        info.WorkingDirectory = Folder
        Return Process.Start(info)
    End Function

    ''' <summary>
    ''' Polls every 200 ms until the condition holds or the deadline passes. The condition is
    ''' checked once more at the end, so a result that arrives during the last sleep still counts.
    ''' </summary>
    Private Shared Function Eventually(condition As Func(Of Boolean), seconds As Integer) As Boolean
        Dim deadline As Date = Date.Now.AddSeconds(seconds)
        Do Until condition() OrElse Date.Now > deadline
            Thread.Sleep(200)
        Loop
        Return condition()
    End Function

    Private Shared Function Recorded(title As String) As String
        ' For example, "J1 Page" maps to "J1 Page.fwh". The method returns Nothing until that file
        ' exists.
        Dim file As String = Path.Combine(History, title & ".fwh")
        Return If(IO.File.Exists(file), IO.File.ReadAllText(file), Nothing)
    End Function

    <Fact>
    Public Sub StartsOnTheStartPageOrOnTheAddressGiven()
        ' The History folder is emptied first, so a record left by an earlier run cannot make the
        ' waits below succeed.
        Directory.CreateDirectory(History)
        For Each old In Directory.GetFiles(History)
            IO.File.Delete(old)
        Next
        Using pages As New Pages
            pages("j1.html") = "<html><head><title>J1 Page</title></head><body>one</body></html>"
            Dim program As Process = Launch()
            Try
                Assert.True(Eventually(Function() Recorded("FireWeb Search") IsNot Nothing, 90), "the start page never loaded")
            Finally
                program.Kill()
                program.WaitForExit()
            End Try
            program = Launch(pages.Root & "j1.html")
            Try
                ' The file's text must equal the address that was passed on the command line.
                Assert.True(Eventually(Function() Recorded("J1 Page") = pages.Root & "j1.html", 90), "the address given never loaded")
            Finally
                program.Kill()
                program.WaitForExit()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub RelaunchWithAnAddressOpensItInTheRunningWindow()
        Using pages As New Pages
            pages("j2.html") = "<html><head><title>J2 Page</title></head><body>two</body></html>"
            ' File.Delete ignores a missing file but throws for a missing folder. Only the start
            ' page record is cleared, so the wait sees this run's load.
            IO.File.Delete(Path.Combine(History, "FireWeb Search.fwh"))
            Dim first As Process = Launch()
            Try
                Assert.True(Eventually(Function() Recorded("FireWeb Search") IsNot Nothing, 90), "the first start never loaded")
                Dim second As Process = Launch(pages.Root & "j2.html")
                ' The second process must pass its address on and exit within 60 s.
                Assert.True(second.WaitForExit(60000), "the second start did not hand over and end")
                Assert.True(Eventually(Function() pages.WasAsked("j2.html"), 60), "the running window never opened the address")
                ' The first process must still be running after receiving the address.
                Assert.False(first.HasExited)
            Finally
                first.Kill()
                first.WaitForExit()
            End Try
        End Using
    End Sub
End Class
