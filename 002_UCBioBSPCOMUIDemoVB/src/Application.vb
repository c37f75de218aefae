Namespace My
    ' The program's start: My.MyApplication runs frmMain as the main form.
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.UCBioBSPCOM_UIDemoVB.frmMain
        End Sub
    End Class
End Namespace
