''' <summary>
''' Asks to confirm a change and for the date it takes effect (today unless changed). OK returns
''' the chosen date in DateM.
''' </summary>
Public Class FRMDateTime
    Public Sub New(ByVal Message As String, ByVal Title As String)
        InitializeComponent()
        LBLMessage.Text = Message
        Me.Text = Title
    End Sub

    Public ReadOnly Property DateM() As Date
        Get
            Return TXTDate.MiladiDate
        End Get
    End Property
End Class
