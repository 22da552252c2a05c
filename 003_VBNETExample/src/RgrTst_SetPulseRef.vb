''' <summary>
''' Dialog that edits four numbers in controls: the caller sets Pulse, Peak, Avg and DCRef, shows
''' it, then checks DialogResult before reading them back, since each property reads its control
''' directly.
''' </summary>
Public Class RgrTst_SetPulseRef
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' The DialogResult set here is what the caller's ShowDialog call returns.
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    ''' <summary>The sensor's address, only kept for the caller.</summary>
    Public Property Addr As Integer

    Public Property Pulse() As Double
        Set(ByVal value As Double)
            ' The Double becomes a Decimal for the control, so reading it back returns the
            ' control's value rather than the exact Double given.
            udPulse.Value = CDec(value)
        End Set
        Get
            Return udPulse.Value
        End Get
    End Property

    Public Property Peak() As Double
        Set(ByVal value As Double)
            udPeak.Value = CDec(value)
        End Set
        Get
            Return udPeak.Value
        End Get
    End Property

    Public Property Avg() As Double
        Set(ByVal value As Double)
            udAvg.Value = CDec(value)
        End Set
        Get
            Return udAvg.Value
        End Get
    End Property

    Public Property DCRef() As Double
        Set(ByVal value As Double)
            udDC.Value = CDec(value)
        End Set
        Get
            Return udDC.Value
        End Get
    End Property
End Class
