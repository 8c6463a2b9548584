Namespace SmartGen

    ''' <summary>
    ''' One configuration value on a page: its caption, a numeric editor and a value view.
    ''' CValue is the raw register value; the editor shows CValue / CNTScale with CNumPoint
    ''' decimals between CNumMin and CNumMax; CRange, which names the unit, stands beside it.
    ''' </summary>
    Public Class EditConfig_
        Inherits UserControl

        ''' <summary>
        ''' ShowValue tells only three cases apart: HexView shows the raw CValue in hex, NumStr,
        ''' CView and CText show the CView text, and every other style leaves the value view blank.
        ''' </summary>
        Public Enum CVType
            NumStr
            HexView
            only_number
            CView
            CNum
            CText
            CNumEdit
            CColorNumEdit
        End Enum

        ''' <summary>
        ''' Raised by the CValue setter only when the stored value actually changes, whether a page
        ''' set it or the user typed in the editor.
        ''' </summary>
        Public Event CValueChange(ByVal sender As Object, ByVal e As EventArgs)

        Private ReadOnly LblName As New Label With {.AutoSize = False, .Width = 200, .Dock = DockStyle.Left, .TextAlign = ContentAlignment.MiddleLeft}
        ''' <summary>
        ''' The editor's own bounds are the widest Decimal allows, so it never rejects a value
        ''' itself; CNumMin and CNumMax are applied in ShowValue when a value is shown.
        ''' </summary>
        Private ReadOnly NumEdit As New NumberBox With {.Width = 100, .Dock = DockStyle.Left, .Maximum = Decimal.MaxValue, .Minimum = Decimal.MinValue}
        Private ReadOnly LblRange As New Label With {.AutoSize = False, .Width = 150, .Dock = DockStyle.Left, .TextAlign = ContentAlignment.MiddleLeft}
        Private ReadOnly LblView As New Label With {.AutoSize = False, .Dock = DockStyle.Fill, .TextAlign = ContentAlignment.MiddleLeft}
        Private m_Value As Long
        Private m_Scale As Long = 1
        Private m_Unit, m_Range, m_View As String
        Private m_Style As CVType = CVType.NumStr
        ''' <summary>
        ''' True while ShowValue writes the editor, so NumEdit_ValueChanged ignores that change
        ''' instead of writing a rescaled value back into CValue.
        ''' </summary>
        Private Showing As Boolean

        Public Sub New()
            ' Docked controls are laid out from the end of the collection backward, so this order
            ' puts caption, editor and range left to right and the view fills what remains.
            Controls.AddRange(New Control() {LblView, LblRange, NumEdit, LblName})
            AddHandler NumEdit.ValueChanged, AddressOf NumEdit_ValueChanged
        End Sub

        Public Property CName As String
            Get
                Return LblName.Text
            End Get
            Set(ByVal value As String)
                LblName.Text = value
            End Set
        End Property

        Public Property CValue As Long
            Get
                Return m_Value
            End Get
            Set(ByVal value As Long)
                ' The value is stored and shown every time, so assigning the same value refreshes
                ' the view without raising CValueChange.
                Dim changed As Boolean = value <> m_Value
                m_Value = value
                ShowValue()
                If changed Then RaiseEvent CValueChange(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property CNTScale As Long
            Get
                Return m_Scale
            End Get
            Set(ByVal value As Long)
                ' A scale of zero is taken as 1 so ShowValue never divides by zero; with scale 10
                ' a CValue of 2305 shows as 230.5.
                m_Scale = IIf(value = 0, 1, value)
                ShowValue()
            End Set
        End Property

        Public Property CNumIncrement As Double
            Get
                Return NumEdit.Increment
            End Get
            Set(ByVal value As Double)
                NumEdit.Increment = value
            End Set
        End Property

        ''' <summary>
        ''' These limit only what the editor shows; m_Value itself is not clamped.
        ''' </summary>
        Public Property CNumMax As Double = Double.MaxValue
        Public Property CNumMin As Double = Double.MinValue

        Public Property CNumPoint As Integer
            Get
                Return NumEdit.DecimalPlaces
            End Get
            Set(ByVal value As Integer)
                NumEdit.DecimalPlaces = value
            End Set
        End Property

        Public Property CNumRightMove As Integer
        Public Property CRangeRightMove As Integer
        Public Property CTrackMax As Double
        Public Property CTrackMin As Double

        Public Property CUnit As String
            Get
                Return m_Unit
            End Get
            Set(ByVal value As String)
                m_Unit = value
            End Set
        End Property

        Public Property CRange As String
            Get
                Return m_Range
            End Get
            Set(ByVal value As String)
                m_Range = value
                LblRange.Text = m_Range
            End Set
        End Property

        Public Property CView As String
            Get
                Return m_View
            End Get
            Set(ByVal value As String)
                m_View = IIf(value = NameOf(CView), "", value)    ' the designers fill in the property's name
                ShowValue()
            End Set
        End Property

        Public Property CViewStyle As CVType
            Get
                Return m_Style
            End Get
            Set(ByVal value As CVType)
                m_Style = value
                ShowValue()
            End Set
        End Property

        ' A narrow row gives its caption what the editor and the range leave.
        Protected Overrides Sub OnLayout(ByVal e As LayoutEventArgs)
            ' Example: a width of 400 leaves 400 - 100 - 120 = 180 for the caption, 500 would give
            ' 280 and is capped at 200, and anything below 220 gives 0.
            LblName.Width = Math.Max(0, Math.Min(200, Width - NumEdit.Width - 120))
            MyBase.OnLayout(e)
        End Sub

        Private Sub ShowValue()
            Showing = True
            Dim v As Decimal = CDec(m_Value) / m_Scale
            ' The limits are first held within ±1E20 because the Double defaults would overflow
            ' the conversion to Decimal; with CNumMax 100, a CValue of 2305 at scale 10 shows 100
            ' while m_Value stays 2305.
            NumEdit.Value = Math.Min(Math.Max(v, CDec(Math.Max(CNumMin, -1.0E+20))), CDec(Math.Min(CNumMax, 1.0E+20)))
            Showing = False
            If m_Style = CVType.HexView Then
                ' The hex view uses the raw value, not the scaled one: 2305 shows as 901.
                LblView.Text = Hex(m_Value)
            ElseIf m_Style = CVType.NumStr Or m_Style = CVType.CView Or m_Style = CVType.CText Then
                LblView.Text = m_View
            Else
                LblView.Text = ""
            End If
        End Sub

        ''' <summary>
        ''' Mono's NumericUpDown marks the text it sets itself and clears the mark when the text
        ''' changes; when the text stays the same the mark stays, and the next typed number is not
        ''' taken in. The mark is cleared after each such update.
        ''' </summary>
        Private Class NumberBox
            Inherits NumericUpDown
            Protected Overrides Sub UpdateEditText()
                MyBase.UpdateEditText()
                ChangingText = False
            End Sub
        End Class

        Private Sub NumEdit_ValueChanged(ByVal sender As Object, ByVal e As EventArgs)
            If Showing Then Exit Sub
            ' The typed value is multiplied back by the scale and rounded to a Long, so 230.5 at
            ' scale 10 becomes 2305; the CValue setter then shows it again through ShowValue,
            ' whose Showing flag keeps that re-show from coming back here.
            CValue = CLng(NumEdit.Value * m_Scale)
        End Sub

    End Class

End Namespace
