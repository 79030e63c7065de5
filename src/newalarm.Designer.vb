<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class newalarm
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
        Me.components = New System.ComponentModel.Container()
        Me.nmHour = New System.Windows.Forms.NumericUpDown()
        Me.nmMin = New System.Windows.Forms.NumericUpDown()
        Me.ButtonX1 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX2 = New DevComponents.DotNetBar.ButtonX()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        CType(Me.nmHour, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nmMin, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'nmHour
        '
        Me.nmHour.Font = New System.Drawing.Font("Lucida Bright", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nmHour.Location = New System.Drawing.Point(99, 55)
        Me.nmHour.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.nmHour.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nmHour.Name = "nmHour"
        Me.nmHour.Size = New System.Drawing.Size(57, 45)
        Me.nmHour.TabIndex = 0
        Me.nmHour.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nmMin
        '
        Me.nmMin.Font = New System.Drawing.Font("Lucida Bright", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nmMin.Location = New System.Drawing.Point(162, 55)
        Me.nmMin.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.nmMin.Name = "nmMin"
        Me.nmMin.Size = New System.Drawing.Size(57, 45)
        Me.nmMin.TabIndex = 1
        Me.nmMin.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ButtonX1
        '
        Me.ButtonX1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX1.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.ButtonX1.FocusCuesEnabled = False
        Me.ButtonX1.Location = New System.Drawing.Point(81, 121)
        Me.ButtonX1.Name = "ButtonX1"
        Me.ButtonX1.Size = New System.Drawing.Size(75, 23)
        Me.ButtonX1.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.ButtonX1.TabIndex = 2
        Me.ButtonX1.Text = "Set"
        '
        'ButtonX2
        '
        Me.ButtonX2.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX2.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.ButtonX2.Enabled = False
        Me.ButtonX2.FocusCuesEnabled = False
        Me.ButtonX2.Location = New System.Drawing.Point(162, 121)
        Me.ButtonX2.Name = "ButtonX2"
        Me.ButtonX2.Size = New System.Drawing.Size(75, 23)
        Me.ButtonX2.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.ButtonX2.TabIndex = 3
        Me.ButtonX2.Text = "Cancel"
        '
        'Timer1
        '
        '
        'newalarm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(319, 179)
        Me.Controls.Add(Me.ButtonX2)
        Me.Controls.Add(Me.ButtonX1)
        Me.Controls.Add(Me.nmMin)
        Me.Controls.Add(Me.nmHour)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "newalarm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "New Alarm"
        CType(Me.nmHour, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nmMin, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents nmHour As System.Windows.Forms.NumericUpDown
    Friend WithEvents nmMin As System.Windows.Forms.NumericUpDown
    Friend WithEvents ButtonX1 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX2 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip

End Class
