''' <summary>
''' Serves as a launcher window: each button opens a script stored beside the executable, opens a
''' fixed web address, or closes the form. The handlers share no state, so they can be clicked in
''' any order, and none waits for what it starts.
''' </summary>
Public Class Form1

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' The script name resolves against the launcher's own folder and opens
        ' through its shell association. A missing file makes Process.Start throw.
        Process.Start(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "RV_install.vbe"))

    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        ' Uses the same folder lookup as the install button, and fails the same way when the file
        ' is missing.
        Process.Start(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "RV_uninstall.vbe"))
    End Sub

    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        Process.Start(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "RV_INIeditor.vbe"))
    End Sub

    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        ' This is a web address rather than a file path, so the shell hands it to the default
        ' browser.
        Process.Start("http://www.nexusmods.com/skyrim/mods/30936/?")
    End Sub

    Private Sub Button5_Click(sender As System.Object, e As System.EventArgs) Handles Button5.Click
        Process.Start("https://www.youtube.com/user/DravoTec")
    End Sub

    Private Sub Button6_Click(sender As System.Object, e As System.EventArgs) Handles Button6.Click
        ' Closes only this form; any scripts or pages already started keep running.
        Me.Close()
    End Sub


End Class
