' Stand-in for Shell32 (the Windows shell's "Microsoft Shell Controls and Automation" COM library),
' which can't be had here. Only Shell.ToggleDesktop, which the program calls to show the desktop.

Namespace Global.Shell32

    Public Class Shell
        ''' <summary>Shows the desktop by minimising the program's open windows.</summary>
        Public Sub ToggleDesktop()
            For Each form As System.Windows.Forms.Form In System.Windows.Forms.Application.OpenForms
                form.WindowState = System.Windows.Forms.FormWindowState.Minimized
            Next
        End Sub
    End Class

End Namespace
