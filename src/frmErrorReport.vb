''' <summary>
''' When the form loads, the first item in cboErrorDiv is selected.
''' </summary>
Public Class frmErrorReport

    Private Sub frmErrorReport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' This requires cboErrorDiv to already have items, or it throws.
        cboErrorDiv.SelectedIndex = 0
    End Sub
End Class
