' Stand-in for the maker's library NControlLibrary3 (which can't be had): plain versions of its SMS
' check and post-code search. The user types the mobile number, or the post code and address.

Public Class frmMobileAuth
    Inherits Form

    Private ReadOnly txtMobile As New TextBox With {.Dock = DockStyle.Top}

    Public Sub New(ByVal connection As System.Data.SqlClient.SqlConnection, ByVal title As String)
        Text = title & " - 휴대폰 번호"
        AddOkButton(Me)
        Controls.Add(txtMobile)
    End Sub

    Public Function fnGetMobile() As String
        Return txtMobile.Text
    End Function

    Friend Shared Sub AddOkButton(ByVal form As Form)
        Dim ok As New Button With {.Text = "확인", .DialogResult = DialogResult.OK, .Dock = DockStyle.Bottom}
        form.Controls.Add(ok)
        form.AcceptButton = ok
        form.ClientSize = New Size(300, 90)
    End Sub
End Class

Public Class frmZip
    Inherits Form

    Private ReadOnly txtZip As New TextBox With {.Dock = DockStyle.Top}
    Private ReadOnly txtAddress As New TextBox With {.Dock = DockStyle.Top}

    Public Sub New(ByVal connection As System.Data.SqlClient.SqlConnection, ByVal title As String, ByVal zip As String, ByVal address As String)
        Text = title & " - 우편번호"
        frmMobileAuth.AddOkButton(Me)
        Controls.Add(txtAddress)
        Controls.Add(txtZip)
        txtZip.Text = zip
        txtAddress.Text = address
    End Sub

    Public ReadOnly Property LoadZip As String
        Get
            Return txtZip.Text
        End Get
    End Property

    Public ReadOnly Property LoadAddress As String
        Get
            Return txtAddress.Text
        End Get
    End Property
End Class
