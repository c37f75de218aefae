Imports FastSearch = UCBioBSPCOM_FastSearchDemoVB

Public Class StartTests
    <Fact>
    Public Sub FastSearchOpensWithVersionAndUserOne()
        Using form As New FastSearch.frmMain
            form.Show()
            Application.DoEvents()
            Assert.Equal("VB FastSearch - BSP Ver : 1.0", form.Text)
            Assert.Equal("1", form.txtUserID.Text)
            Assert.Equal("0", form.txtMaxtime.Text)
        End Using
    End Sub
End Class
