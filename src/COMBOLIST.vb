Imports System.Windows.Forms
Module COMBOLIST
    ''' <summary>
    ''' Combo box item that carries display text plus two codes; a ComboBox displays each item
    ''' through ToString, so the list shows TextData while CodeData and CodeData2 stay hidden for
    ''' lookups.
    ''' </summary>
    Public Class clsMyList
        Private strText As String
        Private strCode As String
        Private strCode2 As String

        Public Sub New()
            strText = ""
            strCode = ""
            strCode2 = ""
        End Sub

        ''' <summary>
        ''' strCode2 is not assigned here, so items built with this constructor return Nothing from
        ''' CodeData2, not an empty string.
        ''' </summary>
        Public Sub New(ByVal Name As String, ByVal ID As String)
            strText = Name
            strCode = ID
        End Sub

        Public Sub New(ByVal Name As String, ByVal ID As String, ByVal ID2 As String)
            strText = Name
            strCode = ID
            strCode2 = ID2
        End Sub

        Public Property TextData() As String
            Get
                Return strText
            End Get
            Set(ByVal Value As String)
                strText = Value
            End Set
        End Property
        Public Property CodeData() As String
            Get
                Return strCode
            End Get
            Set(ByVal Value As String)
                strCode = Value
            End Set
        End Property
        Public Property CodeData2() As String
            Get
                Return strCode2
            End Get
            Set(ByVal Value As String)
                strCode2 = Value
            End Set
        End Property

        Public Overrides Function ToString() As String
            Return strText
        End Function
    End Class
#Region "콤보박스 인덱스 찾기"
    ''' <summary>
    ''' Linear scan that returns the index of the first item whose CodeData equals strCode, or -1
    ''' when none matches; for items with codes "A", "B", "B" and strCode "B" the result is 1.
    ''' </summary>
    Public Function fnCodeToComboIndex(ByVal cboBox As ComboBox, ByVal strCode As String) As Integer
        Try
            Dim objItm As clsMyList

            For i As Integer = 0 To cboBox.Items.Count - 1
                ' Each item is converted to clsMyList; an item of another type makes the
                ' conversion throw, which the Catch reports and turns into -1.
                objItm = cboBox.Items(i)
                If objItm.CodeData = strCode Then
                    Return i
                End If
            Next
            Return -1

        Catch ex As Exception
            Call ErrorReports("fnCodeToComboIndex", ex.Message, ex.StackTrace)
            Return -1
        End Try
    End Function
#End Region


End Module
