<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RgrTst_SetPulseRef
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.label4 = New System.Windows.Forms.Label()
        Me.udDC = New System.Windows.Forms.NumericUpDown()
        Me.label3 = New System.Windows.Forms.Label()
        Me.udAvg = New System.Windows.Forms.NumericUpDown()
        Me.label2 = New System.Windows.Forms.Label()
        Me.udPulse = New System.Windows.Forms.NumericUpDown()
        Me.label1 = New System.Windows.Forms.Label()
        Me.udPeak = New System.Windows.Forms.NumericUpDown()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.udDC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.udAvg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.udPulse, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.udPeak, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(113, 121)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(146, 29)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.Location = New System.Drawing.Point(3, 3)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(67, 23)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "OK"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(76, 3)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(67, 23)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "Cancel"
        '
        'label4
        '
        Me.label4.Location = New System.Drawing.Point(12, 87)
        Me.label4.Name = "label4"
        Me.label4.Size = New System.Drawing.Size(90, 20)
        Me.label4.TabIndex = 23
        Me.label4.Text = "Duty Cycle Ref"
        Me.label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'udDC
        '
        Me.udDC.Location = New System.Drawing.Point(108, 87)
        Me.udDC.Name = "udDC"
        Me.udDC.Size = New System.Drawing.Size(120, 20)
        Me.udDC.TabIndex = 22
        Me.udDC.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'label3
        '
        Me.label3.Location = New System.Drawing.Point(12, 61)
        Me.label3.Name = "label3"
        Me.label3.Size = New System.Drawing.Size(90, 20)
        Me.label3.TabIndex = 21
        Me.label3.Text = "Avg Ref"
        Me.label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'udAvg
        '
        Me.udAvg.DecimalPlaces = 1
        Me.udAvg.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.udAvg.Location = New System.Drawing.Point(108, 61)
        Me.udAvg.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.udAvg.Minimum = New Decimal(New Integer() {200, 0, 0, -2147483648})
        Me.udAvg.Name = "udAvg"
        Me.udAvg.Size = New System.Drawing.Size(120, 20)
        Me.udAvg.TabIndex = 20
        Me.udAvg.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'label2
        '
        Me.label2.Location = New System.Drawing.Point(12, 35)
        Me.label2.Name = "label2"
        Me.label2.Size = New System.Drawing.Size(90, 20)
        Me.label2.TabIndex = 19
        Me.label2.Text = "Pulse Ref"
        Me.label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'udPulse
        '
        Me.udPulse.DecimalPlaces = 1
        Me.udPulse.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.udPulse.Location = New System.Drawing.Point(108, 35)
        Me.udPulse.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.udPulse.Minimum = New Decimal(New Integer() {200, 0, 0, -2147483648})
        Me.udPulse.Name = "udPulse"
        Me.udPulse.Size = New System.Drawing.Size(120, 20)
        Me.udPulse.TabIndex = 18
        Me.udPulse.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'label1
        '
        Me.label1.Location = New System.Drawing.Point(12, 9)
        Me.label1.Name = "label1"
        Me.label1.Size = New System.Drawing.Size(90, 20)
        Me.label1.TabIndex = 17
        Me.label1.Text = "Peak Ref"
        Me.label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'udPeak
        '
        Me.udPeak.DecimalPlaces = 1
        Me.udPeak.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.udPeak.Location = New System.Drawing.Point(108, 9)
        Me.udPeak.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.udPeak.Minimum = New Decimal(New Integer() {200, 0, 0, -2147483648})
        Me.udPeak.Name = "udPeak"
        Me.udPeak.Size = New System.Drawing.Size(120, 20)
        Me.udPeak.TabIndex = 16
        Me.udPeak.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RgrTst_SetPulseRef
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(271, 162)
        Me.Controls.Add(Me.label4)
        Me.Controls.Add(Me.udDC)
        Me.Controls.Add(Me.label3)
        Me.Controls.Add(Me.udAvg)
        Me.Controls.Add(Me.label2)
        Me.Controls.Add(Me.udPulse)
        Me.Controls.Add(Me.label1)
        Me.Controls.Add(Me.udPeak)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "RgrTst_SetPulseRef"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "SetPulseRef VB.NET"
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.udDC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.udAvg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.udPulse, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.udPeak, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Private WithEvents label4 As System.Windows.Forms.Label
    Private WithEvents udDC As System.Windows.Forms.NumericUpDown
    Private WithEvents label3 As System.Windows.Forms.Label
    Private WithEvents udAvg As System.Windows.Forms.NumericUpDown
    Private WithEvents label2 As System.Windows.Forms.Label
    Private WithEvents udPulse As System.Windows.Forms.NumericUpDown
    Private WithEvents label1 As System.Windows.Forms.Label
    Private WithEvents udPeak As System.Windows.Forms.NumericUpDown

End Class
