' Stand-in for the maker's library NControlLibrary3 (which can't be had): its buttons, phone,
' e-mail and password-level entries, combo item and MDI child base form.

''' <summary>A tool bar button whose caption is ButtonText.</summary>
Public Class NControlButtons
    Inherits Button

    Public Property ButtonStyle As Integer

    Public Property ButtonText As String
        Get
            Return Text
        End Get
        Set(ByVal value As String)
            Text = value
        End Set
    End Property
End Class

Public Class NControlMiniButton
    Inherits Button

    Public Enum ButonTypeText
        Index00
    End Enum

    Public Property ButtonType As Integer
    Public Property ButtonType2 As ButonTypeText

    Public Property ButtonEnabled As Boolean
        Get
            Return Enabled
        End Get
        Set(ByVal value As Boolean)
            Enabled = value
        End Set
    End Property
End Class

''' <summary>Shows how strong the password in the watched box is.</summary>
Public Class NControlPasswordLevel
    Inherits Label

    Private WithEvents watched As TextBox

    Public Property SetTextBox As TextBox
        Get
            Return watched
        End Get
        Set(ByVal value As TextBox)
            watched = value
            ShowLevel()
        End Set
    End Property

    ''' <summary>True for 10 or more characters from at least three of upper-case letters,
    ''' lower-case letters, digits and other characters.</summary>
    Public Function PasswordLevelCheck() As Boolean
        If watched Is Nothing Then Return False
        Dim text As String = watched.Text
        Dim kinds As Integer = 0
        If text.Any(Function(c) Char.IsUpper(c)) Then kinds += 1
        If text.Any(Function(c) Char.IsLower(c)) Then kinds += 1
        If text.Any(Function(c) Char.IsDigit(c)) Then kinds += 1
        If text.Any(Function(c) Not Char.IsLetterOrDigit(c)) Then kinds += 1
        Return text.Length >= 10 AndAlso kinds >= 3
    End Function

    Private Sub ShowLevel() Handles watched.TextChanged
        Me.Text = If(PasswordLevelCheck(), "안전", "위험")
        Me.ForeColor = If(PasswordLevelCheck(), Color.Blue, Color.Red)
    End Sub
End Class

''' <summary>A phone number entry: the number as shown, with dashes, and its digits.</summary>
Public Class NControlPhoneValue
    Inherits UserControl

    Public Enum InputType
        allNumber
    End Enum

    Private ReadOnly box As New TextBox With {.Dock = DockStyle.Fill}

    Public Sub New()
        Controls.Add(box)
    End Sub

    Public Property NumberType As InputType
    Public Property fnNumberType As InputType
    Public Property fnSetLocalCodeDirectTF As Boolean
    Public Property fnSetEnterToTabTF As Boolean

    Public Property fnReadOnly As Boolean
        Get
            Return box.ReadOnly
        End Get
        Set(ByVal value As Boolean)
            box.ReadOnly = value
        End Set
    End Property

    <System.ComponentModel.Browsable(True)>
    Public Overrides Property Text As String
        Get
            Return box.Text
        End Get
        Set(ByVal value As String)
            box.Text = value
        End Set
    End Property

    ''' <summary>The digits entered; empty while nothing follows the local code.</summary>
    Public Property SetNumber As String
        Get
            Dim parts As String() = box.Text.Split("-"c)
            If parts.Length > 1 AndAlso String.Join("", parts, 1, parts.Length - 1).Trim.Length = 0 Then Return ""
            Return New String(box.Text.Where(Function(c) Char.IsDigit(c)).ToArray)
        End Get
        Set(ByVal value As String)
            box.Text = value
        End Set
    End Property

    Public Property fnSetNumber As String
        Get
            Return SetNumber
        End Get
        Set(ByVal value As String)
            SetNumber = value
        End Set
    End Property
End Class

''' <summary>An e-mail entry: the user part and the mail server.</summary>
Public Class NcontrolEmailValue
    Inherits UserControl

    Private ReadOnly userBox As New TextBox With {.Width = 150, .Dock = DockStyle.Left}
    Private ReadOnly atLabel As New Label With {.Text = "@", .AutoSize = True, .Dock = DockStyle.Left}
    Private ReadOnly serverBox As New TextBox With {.Dock = DockStyle.Fill}

    Public Sub New()
        Controls.Add(serverBox)
        Controls.Add(atLabel)
        Controls.Add(userBox)
    End Sub

    Public Property fnSetEnterToTabTF As Boolean

    Public Property SetUserID As String
        Get
            Return userBox.Text
        End Get
        Set(ByVal value As String)
            userBox.Text = value
        End Set
    End Property

    Public Property SetMailServer As String
        Get
            Return serverBox.Text
        End Get
        Set(ByVal value As String)
            serverBox.Text = value
        End Set
    End Property

    ''' <summary>"user@server", empty while either part is empty; assigned, fills both parts.</summary>
    Public Property SetEmailAddress As String
        Get
            If userBox.Text.Trim.Length = 0 OrElse serverBox.Text.Trim.Length = 0 Then Return ""
            Return userBox.Text.Trim & "@" & serverBox.Text.Trim
        End Get
        Set(ByVal value As String)
            Dim at As Integer = value.IndexOf("@"c)
            userBox.Text = If(at < 0, value, value.Substring(0, at))
            serverBox.Text = If(at < 0, "", value.Substring(at + 1))
        End Set
    End Property

    Public Property fnSetUserID As String
        Get
            Return SetUserID
        End Get
        Set(ByVal value As String)
            SetUserID = value
        End Set
    End Property

    Public Property fnSetMailServer As String
        Get
            Return SetMailServer
        End Get
        Set(ByVal value As String)
            SetMailServer = value
        End Set
    End Property

    Public Property fnSetEmailAddress As String
        Get
            Return SetEmailAddress
        End Get
        Set(ByVal value As String)
            SetEmailAddress = value
        End Set
    End Property
End Class

''' <summary>A combo box item that shows its text (no caller reads its codes back).</summary>
Public Class CodeItems
    Private ReadOnly Text As String

    Public Sub New(ByVal text As String, ByVal code As String, Optional ByVal code2 As String = "")
        Me.Text = text
    End Sub

    Public Overrides Function ToString() As String
        Return Text
    End Function
End Class

''' <summary>The base form of the maker's MDI child windows: a tool bar with its standard buttons,
''' a hidden search panel and a content panel holding the list.</summary>
Public Class frm1MdiChildeParent
    Inherits Form

    Protected WithEvents imgList As New ImageList()
    Protected WithEvents VistaPanel1 As New VistaControls.VistaPanel With {.Dock = DockStyle.Top, .Height = 48}
    Protected WithEvents btnRefresh As New NControlButtons With {.ButtonText = "새로고침", .Location = New Point(8, 8), .Size = New Size(56, 32)}
    Protected WithEvents btnClose As New NControlButtons With {.ButtonText = "닫기", .Size = New Size(56, 32)}
    Protected WithEvents btnPrint As New NControlButtons With {.ButtonText = "인쇄", .Size = New Size(56, 32)}
    Protected WithEvents btnExcel As New NControlButtons With {.ButtonText = "엑셀", .Size = New Size(56, 32)}
    Protected WithEvents pnlSearch As New Panel()
    Protected WithEvents btnSearch As New Button With {.Size = New Size(24, 24)}
    Protected WithEvents pnlContents As New Panel()
    Protected WithEvents lvList As New VistaControls.VistaList With {.View = View.Details, .FullRowSelect = True, .SmallImageList = imgList}

    Public Sub New()
        pnlSearch.Controls.Add(btnSearch)
        pnlContents.Controls.Add(lvList)
        VistaPanel1.Controls.AddRange(New Control() {btnRefresh, btnClose, btnPrint, btnExcel, pnlSearch})
        Controls.Add(pnlContents)
        Controls.Add(VistaPanel1)
    End Sub

    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnClose.Click
        Close()
    End Sub
End Class
