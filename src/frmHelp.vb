''' <summary>
''' Shows help text in a window that its OK button closes.
''' </summary>
Public Class frmHelp

#Region "   Button Event Handlers"

    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnOK.Click
        Me.Close()
    End Sub

#End Region

End Class
