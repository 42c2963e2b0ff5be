Public Class frmAboutWithDonations

#Region "   Form Event Handlers"

    Private Sub frmAboutWithDonations_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lblProduct.Text = MyProduct
        ' MyVersion holds only the fields chosen in InitializeProgramInfo, so 3 gives "Version
        ' 1.0.0".
        lblVersion.Text = "Version " & MyVersion
        lblCopyright.Text = MyCopyright
        lblCompany.Text = MyCompany
    End Sub

#End Region

#Region "   Button Event Handlers"

    Private Sub btnDonate_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnDonate.Click
        GoToDonationPage()
    End Sub

    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnOK.Click
        Me.Close()
    End Sub

#End Region

End Class
