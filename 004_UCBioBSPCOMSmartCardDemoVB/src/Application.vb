Namespace My
    ' The program's start: My.MyApplication runs frmMain as the main form.
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.UCBioBSPCOM_SmartCardDemoVB.frmMain
        End Sub
    End Class
End Namespace
