''' <summary>
''' A dialog that defines a run of consecutive check serial numbers for one bank and saves one
''' record per serial. The bank ID passed to the constructor is selected once the bank list has
''' loaded. Serial1, Serial2 and Count are kept consistent by RefreshData, which sets Serial2 to
''' Serial1 plus the count minus one. On OK the range is checked, then every serial is saved inside
''' one SQL transaction, and the dialog closes with OK only after a commit.
''' </summary>
Public Class FRMDasteCheck
    Public Sub New(ByVal BankID As Int16)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        _BankID = BankID
    End Sub
    ''' <summary>
    ''' Keyboard shortcuts: Escape cancels, F5 confirms, Enter moves to the next control, and F12
    ''' opens the calculator.
    ''' </summary>
    Private Sub FRMDasteCheck_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape
                Me.BTNCancel.PerformClick()
            Case Keys.F5
                Me.BTNOK.PerformClick()
            Case Keys.Enter
                SendKeys.Send("{Tab}")
            Case Keys.F12
                Settings.Calc.show()
        End Select
    End Sub
#Region "Properties"
    Property Serial1() As Int64
        Get
            Return Me.NUDSerial1.Value
        End Get
        Set(ByVal value As Int64)
            ' Values above Serial2 or below zero are silently ignored, so Serial1 never passes
            ' Serial2.
            If value <= Me.Serial2 And value >= 0 Then
                Me.NUDSerial1.Value = value
            End If
        End Set
    End Property
    Property Serial2() As Int64
        Get
            Return Me.NUDSerial2.Value
        End Get
        Set(ByVal value As Int64)
            ' Values below Serial1 are ignored. A computed Serial2 that falls under Serial1
            ' therefore leaves the old value in place.
            If value >= Me.Serial1 And value >= 0 Then
                Me.NUDSerial2.Value = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' Derived from the range, for example 1001 to 1050 gives 50. Its setter moves only Serial2.
    ''' </summary>
    Property Count() As Int16
        Get
            Return Serial2 - Serial1 + 1
        End Get
        Set(ByVal value As Int16)
            Serial2 = Serial1 + value - 1
        End Set
    End Property
#End Region
#Region "Properties"
    Private _BankID As Int16 = 0
#End Region

    Private Sub FRMDasteCheck_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LoadBank()
        ' Set after LoadBank, so the ID can match a row in the freshly filled list.
        Me.CMBBank.SelectedValue = _BankID
    End Sub
    Private Sub NUDCount_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NUDCount.GotFocus
        ' Selects the whole text so that typing replaces the value.
        Me.NUDCount.Select(0, 5)
        Me.NUDCount.BackColor = Settings.APPSettings.TXTBackColorFocused
    End Sub
    Private Sub NUDCount_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NUDCount.LostFocus
        Me.NUDCount.BackColor = Settings.APPSettings.TXTColorLosetFocuse
    End Sub
    Private Sub NUDCount_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NUDCount.ValueChanged
        RefreshData()
    End Sub
    Private Sub NUDSerial1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NUDSerial1.GotFocus
        Me.NUDSerial1.Select(0, 20)
        Me.NUDSerial1.BackColor = Settings.APPSettings.TXTBackColorFocused
    End Sub
    Private Sub NUDSerial1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NUDSerial1.LostFocus
        Me.NUDSerial1.BackColor = Settings.APPSettings.TXTColorLosetFocuse
    End Sub
    Private Sub NUDSerial1_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NUDSerial1.ValueChanged
        RefreshData()
    End Sub
    ''' <summary>
    ''' Recomputes only while the count, Serial1 or OK has focus, so changes made elsewhere leave
    ''' Serial2 alone. For example, Serial1 1001 with count 25 gives Serial2 1025.
    ''' </summary>
    Private Sub RefreshData()
        If Me.NUDCount.Focused = True Then
            Serial2 = Serial1 + Me.NUDCount.Value - 1
        ElseIf Me.BTNOK.Focused = True Then
            Serial2 = Serial1 + Me.NUDCount.Value - 1
        ElseIf Me.NUDSerial1.Focused Then
            Serial2 = Serial1 + Me.NUDCount.Value - 1
        End If
    End Sub
    Private Sub BTNCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BTNCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
    Private Sub BTNOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BTNOK.Click
        ' The 100-leaf limit is checked before the bank choice. A bank value of 0 is treated as no
        ' bank chosen.
        If Count > 100 Then
            MessageBox.Show("دسته چک با بیش از 100 برگ قابل تعریف نمیباشد.", "خطا", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.RightAlign)
            Me.NUDCount.Focus()
            Exit Sub
        End If
        If Me.CMBBank.SelectedValue = 0 Then
            MessageBox.Show("بانک مشخص نسده است.", "خطا", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.RightAlign)
            Me.CMBBank.Focus()
            Exit Sub
        End If
        RefreshData()
        Dim CN As New SqlClient.SqlConnection(Settings.APPSettings.DefaultCN)
        Try
            CN.Open()
            ' One transaction covers all leaves. If any Save returns False, every earlier insert
            ' is rolled back and the dialog stays open with no DialogResult set.
            Dim Tran As SqlClient.SqlTransaction = CN.BeginTransaction
            Dim Ck As CLSDasteCheckOne
            For i As Int64 = Serial1 To Serial2
                Ck = New CLSDasteCheckOne(i)
                Ck.AutoAdd = True
                Ck.SaderShode = False
                Ck.BankID = Me.CMBBank.SelectedValue
                Ck.Number = i
                If Ck.Save(Tran) = False Then
                    Tran.Rollback()
                    CN.Close()
                    Exit Sub
                End If
            Next
            Tran.Commit()
        Finally
            ' Runs on success, on a failed save and on an exception; an exception still propagates
            ' afterwards.
            CN.Close()
        End Try
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub
    Private Sub LoadBank()
        Dim CNBank As New SqlClient.SqlConnection(Settings.APPSettings.DefaultCN)
        Dim CMDBank As New SqlClient.SqlCommand("[sp_Bank_hesab_SelectAll]", CNBank)
        Dim DADBank As New SqlClient.SqlDataAdapter(CMDBank)
        CMDBank.CommandType = CommandType.StoredProcedure
        ' Clearing first keeps repeated loads from duplicating bank rows. Fill opens and closes
        ' the closed connection itself.
        Me.DS.Bank_hesab.Clear()
        CNBank.Close()
        DADBank.Fill(Me.DS.Bank_hesab)
        CNBank.Close()
    End Sub
End Class
