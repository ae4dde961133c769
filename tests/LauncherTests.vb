Imports System.IO
Imports System.Threading
Imports System.Windows.Forms
Imports Xunit

''' <summary>
''' Drives the launcher end to end by invoking its real entry point on an STA thread and acting on
''' the main form once the message loop first goes idle. Every test goes through RunProgram, and
''' each callback must end the program, or the 30-second join fails the test. The script test also
''' changes the process working directory and then polls a log file.
''' </summary>
Public Class LauncherTests

    ' Starts the program through its entry point on its own thread, hands the main form to
    ' onOpen once it is shown, and returns whether the program ended within the time given.
    Private Shared Function RunProgram(onOpen As Action(Of Form)) As Boolean
        Dim program As New Thread(
            Sub()
                ' Declared before assignment so the lambda can remove itself; Idle fires
                ' repeatedly, and removing it on the first call runs onOpen only once.
                Dim shown As EventHandler = Nothing
                shown = Sub()
                            RemoveHandler Application.Idle, shown
                            onOpen(Application.OpenForms(0))
                        End Sub
                AddHandler Application.Idle, shown
                ' Passes one empty string array as Main's arguments; Invoke returns only when the
                ' program's message loop ends.
                GetType(RV_launcher.Form1).Assembly.EntryPoint.Invoke(Nothing, {New String() {}})
            End Sub)
        ' Windows Forms requires a single-threaded apartment.
        program.SetApartmentState(ApartmentState.STA)
        program.Start()
        ' Join returns False on timeout, for example when a callback leaves the form open.
        Return program.Join(TimeSpan.FromSeconds(30))
    End Function

    Private Shared Function ButtonOf(form As Form, text As String) As Button
        ' Single throws when no button or more than one button has the caption.
        Return form.Controls.OfType(Of Button)().Single(Function(b) b.Text = text)
    End Function

    <Fact>
    Public Sub StartOpensForm1WithItsResources()
        Dim opened As Form = Nothing
        Dim buttons As String() = Nothing
        Dim pictures As Boolean
        Assert.True(RunProgram(Sub(form)
                                   opened = form
                                   ' Sorted, so the assertion does not depend on the order of the
                                   ' controls.
                                   buttons = form.Controls.OfType(Of Button)().Select(Function(b) b.Text).OrderBy(Function(t) t).ToArray()
                                   pictures = form.BackgroundImage IsNot Nothing AndAlso form.Controls.OfType(Of PictureBox)().Single().Image IsNot Nothing
                                   ' Closing the main form ends the loop so RunProgram returns
                                   ' True.
                                   form.Close()
                               End Sub))
        Assert.IsType(Of RV_launcher.Form1)(opened)
        Assert.Equal("RealVision Launcher", opened.Text)
        Assert.Equal({"EXIT", "INSTALL", "SET INI", "TUTORIAL", "UNINSTALL", "VIDEOS"}, buttons)
        Assert.True(pictures)
    End Sub

    <Fact>
    Public Sub ExitClosesTheWindowAndEndsTheProgram()
        Dim opened As Form = Nothing
        Assert.True(RunProgram(Sub(form)
                                   opened = form
                                   ButtonOf(form, "EXIT").PerformClick()
                               End Sub))
        Assert.True(opened.IsDisposed)
    End Sub

    <Fact>
    Public Sub ScriptButtonsStartTheScriptsBesideTheLauncherFromAnotherWorkingDirectory()
        ' A fresh random folder makes the working directory differ from the launcher's folder.
        Dim folder = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
        Dim log = Path.Combine(folder, "RV_scripts.log")
        Environment.CurrentDirectory = folder
        Assert.True(RunProgram(Sub(form)
                                   ' EXIT comes last so that all three scripts are started before
                                   ' the program ends.
                                   For Each caption In {"INSTALL", "UNINSTALL", "SET INI", "EXIT"}
                                       ButtonOf(form, caption).PerformClick()
                                   Next
                               End Sub))
        Dim expected = {"RV_INIeditor.vbe", "RV_install.vbe", "RV_uninstall.vbe"}.Select(Function(n) n & " started in " & folder).ToArray()
        Dim waited = 0
        ' Polls every 100 ms for up to 10 seconds, because the script lines may arrive after the
        ' launcher has exited.
        While waited < 10000 AndAlso (Not File.Exists(log) OrElse File.ReadAllLines(log).Length < 3)
            Thread.Sleep(100)
            waited += 100
        End While
        Assert.Equal(expected, File.ReadAllLines(log).OrderBy(Function(l) l, StringComparer.Ordinal).ToArray())
    End Sub

End Class
