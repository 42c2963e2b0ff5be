Public Class frmSplash

#Region "   Public Methods"

    Public Sub Display(ByVal strTitle As String, ByVal strVersion As String, ByVal strCompany As String, ByVal strCopyright As String, ByVal intSeconds As Integer, ByVal blnModal As Boolean, ByVal blnTopMost As Boolean)
        ' Show the splash screen. It closes itself after intSeconds if it is still open.
        lblTitle.Text = strTitle
        lblVersion.Text = strVersion
        lblCompany.Text = strCompany
        lblCopyright.Text = strCopyright
        Me.TopMost = blnTopMost
        tmrSplash.Interval = intSeconds * 1000
        tmrSplash.Start()
        If blnModal Then
            Me.ShowDialog()
        Else
            Me.Show()
            Me.Refresh()            'Paint it now: the caller goes on while it shows.
        End If
    End Sub

#End Region

#Region "   Event Handlers"

    Private Sub tmrSplash_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles tmrSplash.Tick
        tmrSplash.Stop()
        Me.Close()
    End Sub

#End Region

End Class
