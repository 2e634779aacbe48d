' A WinForms text box for whole currency amounts. Its key handling lets digits and a few editing
' keys through, turns Up, Down and Enter into focus moves, and makes some operator keys multiply
' the amount. Text and Value both return the digits without group separators, while the box shows
' them grouped. Each TextChanged runs ShowToolTip, which builds the tooltip from the ShowHorofi
' choice and writes the grouped text back through Value; that write raises TextChanged once more,
' and the cycle ends when the regrouped text equals what is shown. Focus and mouse events switch
' the back colors, the tooltip and a large floating label on and off.
Imports System
Imports Microsoft.VisualBasic
Imports System.Windows.Forms
Imports System.ComponentModel
Imports System.Drawing
Imports CurrencyTextBox.FormatNumbers


Public Class CurrencyTextBox

    Inherits TextBox

#Region " Declaraction"
    ''' <summary>
    ''' Set only between MouseEnter and MouseLeave. ShowToolTip reads it to decide whether the
    ''' tooltip appears.
    ''' </summary>
    Dim _MouseIn As Boolean = False
    ''' <summary>
    ''' Font of the large label that DisplayBig places over the box; the constructor applies it to
    ''' Label1.
    ''' </summary>
    Dim _BigFont As Font = New Font(New FontFamily("b traffic"), 16, FontStyle.Bold)
    ''' <summary>
    ''' Read only when Enter is pressed: with it False, Enter leaves the box only for a nonzero
    ''' amount.
    ''' </summary>
    Private _AllowEnpty As Boolean = True
    Public Event CurrencyKeyDown(ByVal Sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
    Event TextChange(ByVal Sender As Object, ByVal e As EventArgs)
    Private _GetColoresFromSettingDLL As Boolean = True
    Private _SendTabAfterEnter As Boolean = True
    Private _SendTabAfterUP As Boolean = True
    Private _SendShiftTabAfterDown As Boolean = True
    Private _SendShiftTabAfterEnter As Boolean = True
    Private _ShowHorofi As ENShowHorofi = ENShowHorofi.HorofiBaRial
    ''' <summary>
    ''' Milliseconds the tooltip stays up, passed as the duration when ShowToolTip shows it.
    ''' </summary>
    Private _ToolTipDelay As Integer = 1000
    Private _BackcolorTooltip As Color = Color.Red
    Private _ForeColorTooltip As Color = Color.Black
    Private _BackColorTextBoxWhenFocus As Color = Color.Yellow
    Private _BackColorTextBoxWhenLostFocus As Color = Color.White
    Private _HandleKeydown As Boolean = True

#End Region

#Region " Initialize"
    Public Sub New()
        ' Label1 is styled once here; DisplayBig later sets only its text and position, and
        ' AutoSize lets it grow to fit the amount.
        Label1.Font = _BigFont
        Label1.BackColor = Color.Transparent
        Label1.ForeColor = Color.Red
        Label1.AutoSize = True

        TT = New ToolTip
        ' 19 characters fit the largest amount the setters accept: values stay below
        ' 1,000,000,000,000,000, so they have at most 15 digits, and 999,999,999,999,999 takes 15
        ' digits plus 4 separators.
        Me.MaxLength = 19

    End Sub

#End Region

#Region " Properties"
    Dim _ShowToolTipText As Boolean = True
    Dim _CurrencyFormat As String = ""

    Property AllowEmpty() As Boolean
        Get
            Return _AllowEnpty
        End Get
        Set(ByVal value As Boolean)
            _AllowEnpty = value
        End Set
    End Property

    Public Overrides Property Text() As String
        Get
            ' Callers get plain digits: with a comma separator, a shown "1,234,567" reads back as
            ' "1234567".
            Return MyBase.Text.Replace(NumberFormat.NumberGroupSeparator, "")
        End Get
        Set(ByVal value As String)
            ' Amounts of 1,000,000,000,000,000 or more are dropped and the shown text is kept.
            ' Accepted values go through Value and are written back ungrouped; grouping appears
            ' only when TextChanged reaches ShowToolTip.
            If Val(value) < 1000000000000000 Then
                Me.Value = value
                MyBase.Text = Me.Value
            End If
            ' Alignment is forced to Left on every assignment, including rejected ones.
            If Me.TextAlign <> HorizontalAlignment.Left Then Me.TextAlign = HorizontalAlignment.Left
        End Set
    End Property

    Property ShowToolTipText() As Boolean
        Get
            Return _ShowToolTipText
        End Get
        Set(ByVal value As Boolean)
            _ShowToolTipText = value
        End Set
    End Property

    Property CurrencyFormat() As String
        Get
            Return _CurrencyFormat
        End Get
        Set(ByVal value As String)
            _CurrencyFormat = value
        End Set
    End Property

    ''' <summary>
    ''' If its set to true, fixed backcolors are used when focused (yellow) and lost focus (white) and if it sets to False 
    ''' you will get the colores from properties 
    ''' </summary>
    ''' <value>Boolean</value>
    ''' <returns>Boolean</returns>
    Property GetColoresFromSettingDLL() As Boolean
        Get
            Return _GetColoresFromSettingDLL
        End Get
        Set(ByVal value As Boolean)
            _GetColoresFromSettingDLL = value
        End Set
    End Property

    ''' <summary>
    ''' If you want to handlekey down which you press here or not
    ''' </summary>
    ''' <value>Boolean</value>
    ''' <returns>Boolean</returns>
    ''' <remarks>default:True</remarks>
    Property HandleKeydown() As Boolean
        Get
            Return _HandleKeydown
        End Get
        Set(ByVal value As Boolean)
            _HandleKeydown = value
        End Set
    End Property

    Property BackColorTextBoxWhenLostFocus() As Color
        Get
            Return _BackColorTextBoxWhenLostFocus
        End Get
        Set(ByVal value As Color)
            _BackColorTextBoxWhenLostFocus = value
        End Set
    End Property

    Property BackColorTextBoxWhenFocus() As Color
        Get
            Return _BackColorTextBoxWhenFocus
        End Get
        Set(ByVal value As Color)
            _BackColorTextBoxWhenFocus = value
        End Set
    End Property

    Property BackcolorTooltip() As Color
        Get
            Return _BackcolorTooltip
        End Get
        Set(ByVal value As Color)
            _BackcolorTooltip = value
        End Set
    End Property

    Property ForeColorTooltip() As Color
        Get
            Return _ForeColorTooltip
        End Get
        Set(ByVal value As Color)
            _ForeColorTooltip = value
        End Set
    End Property

    Property ToolTipDelay() As Integer
        Get
            Return _ToolTipDelay
        End Get
        Set(ByVal value As Integer)
            _ToolTipDelay = value
        End Set
    End Property

    Property SendTabAfterEnter() As Boolean
        Get
            Return _SendTabAfterEnter
        End Get
        Set(ByVal value As Boolean)
            _SendTabAfterEnter = value
        End Set
    End Property

    Property SendTabAfterUP() As Boolean
        Get
            Return _SendTabAfterUP
        End Get
        Set(ByVal value As Boolean)
            _SendTabAfterUP = value
        End Set
    End Property

    Property SendShiftTabAfterDown() As Boolean
        Get
            Return _SendShiftTabAfterDown
        End Get
        Set(ByVal value As Boolean)
            _SendShiftTabAfterDown = value
        End Set
    End Property

    Property SendShiftTabAfterEnter() As Boolean
        Get
            Return _SendShiftTabAfterEnter
        End Get
        Set(ByVal value As Boolean)
            _SendShiftTabAfterEnter = value
        End Set
    End Property

    Property ShowHorofi() As ENShowHorofi
        Get
            Return _ShowHorofi
        End Get
        Set(ByVal value As ENShowHorofi)
            _ShowHorofi = value
        End Set
    End Property

    ''' <summary>
    ''' The setter writes MyBase.Text directly, so it skips the Text override. Grouping is applied
    ''' afterwards by ShowToolTip, from TextChanged.
    ''' </summary>
    Property Value() As String
        Get
            ' Separators must be removed before Val, which stops at the first comma: Val("1,234")
            ' is 1 but Val("1234") is 1234.
            Dim Str As String = Me.Text.Replace(NumberFormat.NumberGroupSeparator, "")
            If Str <> MyBase.Text Then
                Return Str
            End If
            Return Str
        End Get
        Set(ByVal value As String)
            ' Written only when it differs: Mono compares a new text with the overridden Text, which
            ' drops the grouping, so an unchanged grouped text would raise TextChanged again.
            If Val(value) < 1000000000000000 AndAlso MyBase.Text <> value Then
                MyBase.Text = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Selects what ShowToolTip puts in the tooltip; the three names at the end are aliases of
    ''' earlier members.
    ''' </summary>
    Enum ENShowHorofi
        AdadiFormatN0 = 0
        Horofi = 1
        Adadi = 2
        HorofiBaRial = 3
        None = 4
        ' Names other parts' designers set, each for the member above that shows what it names
        ' (Toman: the words, since no member writes a Toman suffix).
        Toman = Horofi
        IranCurrency = HorofiBaRial
        EnglishDark = AdadiFormatN0
    End Enum

#End Region

#Region "  EVENTS "

    ''' <summary>
    ''' ShowToolTip runs here even when ShowToolTipText is False, so entering the box always
    ''' regroups the digits; SelectAll comes last so typing replaces the whole amount.
    ''' </summary>
    Private Sub CurrencyTextBox_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.GotFocus

        ShowToolTip()
        If _GetColoresFromSettingDLL Then
            Me.BackColor = Color.Yellow
        Else
            Me.BackColor = _BackColorTextBoxWhenFocus
        End If
        SelectAll()

    End Sub

    Private Sub CurrencyTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try

            If (Keys.D0 <= e.KeyCode And e.KeyCode <= Keys.D9) _
                Or (Keys.NumPad0 <= e.KeyCode And e.KeyCode <= Keys.NumPad9) _
                Or e.KeyCode = Keys.Left Or e.KeyCode = Keys.Right Then
                e.SuppressKeyPress = False
            ElseIf e.KeyCode = Keys.Home Then
                SelectionStart = 0
            ElseIf e.KeyCode = Keys.End Then
                ' Any start beyond the text puts the caret after the last character.
                SelectionStart = 999
            ElseIf e.KeyCode = Keys.Delete Or e.KeyCode = Keys.Back Then
                e.SuppressKeyPress = False
            ElseIf e.KeyCode = Keys.Up Then
                ' Up moves focus back with Shift+Tab when SendTabAfterUP is set; Down moves it
                ' forward with Tab when SendShiftTabAfterDown is set.
                If _SendTabAfterUP Then SendKeys.Send("+{Tab}")
            ElseIf e.KeyCode = Keys.Down Then
                If _SendShiftTabAfterDown Then SendKeys.Send("{Tab}")
            ElseIf e.KeyCode = Keys.Enter Then
                If _SendTabAfterEnter Then
                    ' An empty or zero box keeps focus on Enter unless AllowEmpty is True.
                    If Val(Value) <> 0 Or _AllowEnpty Then
                        SendKeys.Send("{Tab}")
                    End If
                End If
            ElseIf e.KeyCode = Keys.Multiply Then
                ' In a read-only box the amount is not changed and the key is not suppressed; only
                ' the Handled step below still runs.
                If Me.ReadOnly Then Exit Try
                e.SuppressKeyPress = True
                ' Operator keys scale the amount instead of being typed: 25 followed by * gives
                ' 25,000,000, + gives 2,500 and - gives 25,000. The Value setter ignores a product
                ' of 1,000,000,000,000,000 or more, leaving the text as it was. SelectionStart 21
                ' is past MaxLength, so the caret lands after the last digit.
                Value = Val(Value) * 1000000
                SelectionStart = 21
            ElseIf e.KeyCode = Keys.Oemplus Or e.KeyCode = Keys.Add Then
                If Me.ReadOnly Then Exit Try
                e.SuppressKeyPress = True
                Value = Val(Value) * 100
                SelectionStart = 21
            ElseIf e.KeyCode = Keys.OemMinus Or e.KeyCode = Keys.Subtract Then
                If Me.ReadOnly Then Exit Try
                e.SuppressKeyPress = True
                Value = Val(Value) * 1000
                SelectionStart = 21
            ElseIf e.KeyCode = Keys.Left Then
                Me.SelectionStart = Me.SelectionStart - 1
                e.SuppressKeyPress = False
            ElseIf e.KeyCode = Keys.Right Then
                Me.SelectionStart = Me.SelectionStart + 1
                e.SuppressKeyPress = False

            Else
                ' Every key not listed, such as letters, Space and the decimal point, is
                ' suppressed, so only whole amounts can be typed.
                e.SuppressKeyPress = True

            End If
        Catch ex As Exception
        End Try
        ' Left and Right pass unhandled, so the box itself moves the caret one place, and Delete,
        ' so the box removes the character after the caret.

        ' With HandleKeydown set, every key except Left, Right and Delete is marked handled.
        If _HandleKeydown Then
            If e.KeyCode <> Keys.Left AndAlso e.KeyCode <> Keys.Right AndAlso e.KeyCode <> Keys.Delete Then
                e.Handled = True
            End If
        End If

    End Sub

    Private Sub CurrencyTextBox_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.LostFocus

        ' Leaving the box hides both the tooltip and the large label.
        TT.Hide(Me)
        HideBig()

        If _GetColoresFromSettingDLL Then
            Me.BackColor = Color.White
        Else
            Me.BackColor = _BackColorTextBoxWhenLostFocus
        End If

    End Sub

    Private Sub CurrencyTextBox_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MouseEnter
        ' The large label shows on hover even without focus; _MouseIn also lets ShowToolTip show
        ' the tooltip.
        _MouseIn = True
        DisplayBig()
    End Sub

    Private Sub CurrencyTextBox_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MouseLeave
        _MouseIn = False
        TT.Hide(Me)
        HideBig()
    End Sub

    Private Sub CurrencyTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.TextChanged
        ' Raised before reformatting, so a typed digit raises it twice: once for the ungrouped
        ' text and once for the regrouped one.
        RaiseEvent TextChange(sender, e)
        ' Typing 1234 gives "1234"; ShowToolTip writes "1,234", which raises TextChanged again. On
        ' that pass the regrouped text already matches, the Value setter writes nothing, and the
        ' cycle stops.
        If _ShowToolTipText Then
            ShowToolTip()
        End If
        ' With tooltips off, the digits are not regrouped here; the large label is only refreshed,
        ' and only while the box has focus.
        If Not _ShowToolTipText And MyBase.Focused Then
            DisplayBig()
        End If
    End Sub

#End Region

#Region " Methods"

    Private Sub ShowToolTip()
        ' A zero or unparsable amount clears the box: "0", "000" and "abc" all become empty.
        If Val(Value) = 0 Then TT.RemoveAll() : MyBase.Text = String.Empty
        ' Assigning the text moves the caret, so its position and the text's length are saved
        ' here, and after reformatting the caret is put back as far from the end as it was.
        Dim _SelectionStart As Integer = Me.SelectionStart
        Dim _TextLength As Integer = MyBase.Text.Length

        Dim ToolTipText As String = ""
        TT.BackColor = _BackcolorTooltip
        TT.Active = True

        ' None, and any value not listed, leave the tooltip text empty.
        Select Case _ShowHorofi
            Case ENShowHorofi.None
                ToolTipText = ""
            Case ENShowHorofi.AdadiFormatN0
                ' N0 groups a whole number in the current culture, for example 1234567 as
                ' 1,234,567.
                ToolTipText = Format$(Val(Value), "N0")
            Case ENShowHorofi.Adadi
                ToolTipText = Val(Value)
            Case ENShowHorofi.Horofi
                ToolTipText = CLSAdad.Adad(Val(Value))
            Case ENShowHorofi.HorofiBaRial
                ' The same result as Horofi, with a fixed suffix appended after a space.
                ToolTipText = CLSAdad.Adad(Val(Value)) & " ريال"
            Case Else
                ToolTipText = ""
        End Select

        ' Earlier tooltips are cleared before the new one is shown.
        TT.RemoveAll()
        ' Comparison binds tighter than And, and And binds tighter than Or. So while the mouse is
        ' inside, the tooltip is always shown below the box for ToolTipDelay milliseconds.
        If _ToolTipDelay And _ShowToolTipText > 1000 Or _MouseIn Then
            TT.Show(ToolTipText, Me, 0, Me.Height, _ToolTipDelay)
        End If
        Dim txt As String = Value

        ' Zero leaves the box empty, and any other amount is written as N0 text through the Value
        ' setter, which skips the write when that text is already shown.
        Value = IIf(Val(txt) = 0, "", Format(Val(txt), "N0"))

        ' The caret sits at 4 in "1234" (length 4); the text becomes "1,234" (length 5), so the
        ' caret goes to 4 + 5 - 4 = 5 and stays at the end.
        Me.SelectionStart = _SelectionStart + MyBase.Text.Length - _TextLength


    End Sub

    ''' <summary>
    ''' Copies the grouped text as shown into Label1 and places it at the box's left edge, with its
    ''' lower 10 pixels over the top of the box, inside the box's parent. If that would start above
    ''' the parent's top, the label goes under the box instead. With no Parent the call throws
    ''' inside the Try and the label is not shown.
    ''' </summary>
    Private Sub DisplayBig()
        Try
            Label1.Text = MyBase.Text
            Label1.Refresh()
            Label1.Left = Me.Left
            Label1.Top = Me.Top - Label1.Height + 10
            Me.Parent.Controls.Add(Label1)
            If Label1.Top < 0 Then Label1.Top = Me.Bottom

            Label1.Visible = True
            Label1.Show()
            Label1.BringToFront()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Only hides the label; it stays in the parent's controls, and DisplayBig calls Controls.Add
    ''' again on the next show.
    ''' </summary>
    Private Sub HideBig()
        Label1.Visible = False
    End Sub


#End Region

End Class
