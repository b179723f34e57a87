' Stand-in for the maker's library NControlLibrary3 (which can't be had): the Vista-style controls
' that the designers use, as plain Windows Forms controls with the members they set.
Namespace VistaControls

    Public Class VistaButton
        Inherits Button

        Public Enum ColorType
            Standard
            Blue
            BlueColor
            SkyBlueColor
            Dark
            Gray
            Green
            Light
            Orange
            BASE_ORANGE
            MDI_Blue
            MSCRM_Orange
            [Option]
            Option3
        End Enum

        Public Property ButtonColorType As ColorType
        Public Property SetXGap As Integer
        Public Property SetYGap As Integer
        Public Property SetImageXGap As Integer
        Public Property SetImageYGap As Integer
    End Class

    ''' <summary>A text box with the input options of the maker's box; numeric boxes take digits only.</summary>
    Public Class VistaBox
        Inherits TextBox

        Public Property InputNumber As Boolean
        Public Property InputAutoComma As Boolean
        Public Property InputDecimalPoint As Boolean
        Public Property InputMinus As Boolean
        Public Property InputPlus As Boolean
        Public Property InputRequire As Boolean
        Public Property TextDefault As String = ""
        Public Property SetBackColorChange As Boolean
        Public Property fnSetEnterToTabTF As Boolean

        ''' <summary>The amount shown, with thousands separators.</summary>
        Public WriteOnly Property SetMoneyValue As String
            Set(ByVal value As String)
                Text = DF.fnFormatComma(value)
            End Set
        End Property

        ''' <summary>The amount shown, read back as a number.</summary>
        Public ReadOnly Property MoneyValue As Decimal
            Get
                Dim digits As String = Text.Replace(",", "").Trim
                If digits.Length = 0 OrElse Not IsNumeric(digits) Then Return 0
                Return CDec(digits)
            End Get
        End Property

        Protected Overrides Sub OnKeyPress(ByVal e As KeyPressEventArgs)
            If InputNumber AndAlso Not Char.IsControl(e.KeyChar) AndAlso Not Char.IsDigit(e.KeyChar) _
               AndAlso Not (InputDecimalPoint AndAlso e.KeyChar = "."c) _
               AndAlso Not (InputMinus AndAlso e.KeyChar = "-"c) Then
                e.Handled = True
            End If
            MyBase.OnKeyPress(e)
        End Sub
    End Class

    Public Class VistaPanel
        Inherits Panel

        Public Property Style3D As Boolean
        Public Property StyleNo As Boolean
        Public Property StyleNoOutLine As Boolean
        Public Property StyleToolBar As Boolean
    End Class

    Public Class NgPanel
        Inherits VistaPanel
    End Class

    Public Class VistaList
        Inherits ListView

        Public Property AutoSizeColumn As Boolean
        Public Property AutoSort As Boolean
        Public Property AutoSortEndUpdate As Boolean
        Public Property VScrollPosition As Integer
        Public Property fnSetColumnSizeSaveTF As Boolean
        Public Property vcCurrentIndex As Integer = -1
        Public Property vcCurrentListItemKey As String = ""
        Public Property vcSelectedIndex As Integer = -1
    End Class

End Namespace
