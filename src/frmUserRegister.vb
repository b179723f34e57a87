' Declares the fields of a Windows Forms registration form: labels, panels, radio buttons, check
' boxes, custom text boxes and buttons, plus a small set of state values. A database connection
' and a command bound to it are created when the form instance is constructed, before the designer
' code runs. The constructor builds the controls through InitializeComponent. Dispose releases the
' designer's component container and then hands off to the base Form cleanup. The shared state
' (step counter, font sizes, flags and strings) lives in form-level fields, so any handler on this
' form reads and writes the same values.
Imports System.Data.SqlClient
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmUserRegister
    Inherits System.Windows.Forms.Form

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Fields declared WithEvents can have their events wired through Handles clauses on this
    ''' class. Plain Friend fields such as VistaPanel1 or txtUserPwd cannot, so handlers for them
    ''' would need AddHandler.
    ''' </summary>
    Friend WithEvents pnlRegStep3 As System.Windows.Forms.Panel
    Friend VistaPanel1 As NControlLibrary3.VistaControls.NgPanel
    Friend WithEvents txtMobile As NControlLibrary3.NControlPhoneValue
    Friend WithEvents NControlPasswordLevel1 As NControlLibrary3.NControlPasswordLevel
    Friend txtUserPwd As NControlLibrary3.VistaControls.VistaBox
    Friend txtName As NControlLibrary3.VistaControls.VistaBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend txtUserPwd2 As NControlLibrary3.VistaControls.VistaBox
    Friend WithEvents btnMobileAuth As NControlLibrary3.VistaControls.VistaButton
    Friend WithEvents btnDuplicate As NControlLibrary3.VistaControls.VistaButton
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend txtUserID As NControlLibrary3.VistaControls.VistaBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend VistaButton2 As NControlLibrary3.VistaControls.VistaButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    ''' <summary>
    ''' The form declares five panels named pnlRegStep1 through pnlRegStep5. They are not declared
    ''' in that order, and each is WithEvents.
    ''' </summary>
    Friend WithEvents pnlRegStep1 As System.Windows.Forms.Panel
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend VistaPanel4 As NControlLibrary3.VistaControls.NgPanel
    Friend WithEvents chkAgreement As System.Windows.Forms.CheckBox
    Friend WithEvents btnAgreementSizeUp As NControlLibrary3.VistaControls.VistaButton
    Friend WithEvents btnAgreementSizeDown As NControlLibrary3.VistaControls.VistaButton
    Friend txtAgreement As NControlLibrary3.VistaControls.VistaBox
    Friend VistaButton7 As NControlLibrary3.VistaControls.VistaButton
    Friend pnlPayGate As NControlLibrary3.VistaControls.NgPanel
    Friend WithEvents btnPaymentNowPrice As NControlLibrary3.VistaControls.VistaButton
    Friend WithEvents lblBasePriceHelp As System.Windows.Forms.Label
    Friend txtPayBasePrice As NControlLibrary3.VistaControls.VistaBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend VistaButton8 As NControlLibrary3.VistaControls.VistaButton
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents pnlRegStep2 As System.Windows.Forms.Panel
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend NgPanel2 As NControlLibrary3.VistaControls.NgPanel
    Friend WithEvents chkPersonal As System.Windows.Forms.CheckBox
    Friend WithEvents btnPersonalSizeUp As NControlLibrary3.VistaControls.VistaButton
    Friend WithEvents btnPersonalSizeDown As NControlLibrary3.VistaControls.VistaButton
    Friend txtPersonalData As NControlLibrary3.VistaControls.VistaBox
    Friend VistaButton13 As NControlLibrary3.VistaControls.VistaButton
    Friend WithEvents pnlRegStep5 As System.Windows.Forms.Panel
    Friend WithEvents pnlRegStep4 As System.Windows.Forms.Panel
    Friend VistaPanel5 As NControlLibrary3.VistaControls.NgPanel
    Friend txtBusiness3 As NControlLibrary3.VistaControls.VistaBox
    Friend txtBusiness2 As NControlLibrary3.VistaControls.VistaBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend txtCompanyItem As NControlLibrary3.VistaControls.VistaBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend txtCompanyCondition As NControlLibrary3.VistaControls.VistaBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend txtBusiness1 As NControlLibrary3.VistaControls.VistaBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend txtCompanyName As NControlLibrary3.VistaControls.VistaBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents rdoCorporation2 As System.Windows.Forms.RadioButton
    Friend WithEvents rdoCorporation1 As System.Windows.Forms.RadioButton
    Friend txtCompanyTitle As NControlLibrary3.VistaControls.VistaBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend VistaButton3 As NControlLibrary3.VistaControls.VistaButton
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents chkSms As System.Windows.Forms.CheckBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents txtTel As NControlLibrary3.NControlPhoneValue
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents txtEmail As NControlLibrary3.NcontrolEmailValue
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend btnCancel As NControlLibrary3.VistaControls.VistaButton
    Friend WithEvents btnPrevStep As NControlLibrary3.VistaControls.VistaButton
    Friend WithEvents btnNextStep As NControlLibrary3.VistaControls.VistaButton
    Friend txtCompanyAddress01 As NControlLibrary3.VistaControls.VistaBox
    Friend WithEvents btnSearchZip As NControlLibrary3.NControlMiniButton
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend txtCompanyAddress02 As NControlLibrary3.VistaControls.VistaBox
    Friend WithEvents btnVelsazaCheck As NControlLibrary3.VistaControls.VistaButton
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    ''' <summary>
    ''' pnlStep05_01 to pnlStep05_03 each group a set of radio buttons. Radio buttons in the same
    ''' container clear each other when one is checked, so each panel holds one independent choice.
    ''' </summary>
    Friend WithEvents pnlStep05_01 As System.Windows.Forms.Panel
    Friend WithEvents rdoVelsaza02 As System.Windows.Forms.RadioButton
    Friend WithEvents rdoVelsaza01 As System.Windows.Forms.RadioButton
    Friend WithEvents pnlStep05_02 As System.Windows.Forms.Panel
    Friend WithEvents rdoTerm03 As System.Windows.Forms.RadioButton
    Friend WithEvents rdoTerm02 As System.Windows.Forms.RadioButton
    Friend WithEvents rdoTerm01 As System.Windows.Forms.RadioButton
    Friend WithEvents pnlStep05_03 As System.Windows.Forms.Panel
    Friend WithEvents rdoPayDivOnline As System.Windows.Forms.RadioButton
    Friend WithEvents rdoPayDivMobile As System.Windows.Forms.RadioButton
    Friend WithEvents rdoPayDivSelBank As System.Windows.Forms.RadioButton
    Friend WithEvents rdoPayDivCredit As System.Windows.Forms.RadioButton
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents pnlVelsazaCheck As System.Windows.Forms.Panel
    Friend txtVelsazaPwd As NControlLibrary3.VistaControls.VistaBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend txtVelsazaId As NControlLibrary3.VistaControls.VistaBox
    Friend WithEvents Label14 As System.Windows.Forms.Label

    ''' <summary>
    ''' The connection object is created per form instance from the shared connection string.
    ''' Constructing a SqlConnection does not open it, so no database contact happens until the
    ''' connection is explicitly opened.
    ''' </summary>
    Dim strConn As New SqlConnection(DBCONN.SqlTalriLinConnectionString)
    ''' <summary>
    ''' Field initializers run in declaration order, so strConn is already assigned here. If this
    ''' line were moved above strConn, CreateCommand would be called on Nothing and construction
    ''' would throw. The command is bound to strConn from the start.
    ''' </summary>
    Dim cmdSQL As SqlCommand = strConn.CreateCommand
    ''' <summary>
    ''' The reader stays Nothing until a command execution assigns it. It is not declared WithEvents
    ''' and has no initializer.
    ''' </summary>
    Dim dr As SqlDataReader
    ''' <summary>
    ''' The step counter starts at 1.
    ''' </summary>
    Dim iStepNum As Integer = 1
    ''' <summary>
    ''' CurrentFontSize and PersonaFontSize both start at 9 and are Single. They are kept as
    ''' separate values, so each can change without affecting the other.
    ''' </summary>
    Dim CurrentFontSize As Single = 9
    Dim PersonaFontSize As Single = 9
    ''' <summary>
    ''' Starts False for every new form instance; nothing in the fields shown sets it to True.
    ''' </summary>
    Dim blnCheckId As Boolean = False
    ''' <summary>
    ''' AdminCode, VelsazaUserId and strRentalDiv start as String.Empty rather than Nothing.
    ''' Comparisons and string calls on them therefore do not throw before they are assigned.
    ''' </summary>
    Dim AdminCode As String = String.Empty
    Dim VelsazaUserId As String = String.Empty
    ''' <summary>
    ''' VelsazaUserTF and CheckedChangeTF both start False.
    ''' </summary>
    Dim VelsazaUserTF As Boolean = False
    Dim CheckedChangeTF As Boolean = False
    Dim strRentalDiv As String = String.Empty

    ''' <summary>
    ''' In VB the field initializers above run after the implicit base constructor call and before
    ''' this body. As a result, the connection and command exist before InitializeComponent creates
    ''' and places the controls.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally guarantees the base Dispose runs even if disposing the component container
        ' throws.
        Try
            ' When disposing is False the call comes from finalization, and managed objects must
            ' not be touched. The null check covers forms whose container was never created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The base Form cleanup runs in both the disposing and finalizer paths, with the same
            ' flag passed through.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
