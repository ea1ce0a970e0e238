<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FteCalculator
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
        Me.lblMonth = New System.Windows.Forms.Label()
        Me.cboMonth = New System.Windows.Forms.ComboBox()
        Me.lblFullTime = New System.Windows.Forms.Label()
        Me.txtFullTime = New System.Windows.Forms.TextBox()
        Me.lblPartTimeHours = New System.Windows.Forms.Label()
        Me.txtPartTimeHours = New System.Windows.Forms.TextBox()
        Me.cmdCalculate = New System.Windows.Forms.Button()
        Me.lblMonthFte = New System.Windows.Forms.Label()
        Me.grdMonths = New System.Windows.Forms.DataGridView()
        Me.lblYearFte = New System.Windows.Forms.Label()
        Me.cmdClose = New System.Windows.Forms.Button()
        CType(Me.grdMonths, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblMonth
        '
        Me.lblMonth.Location = New System.Drawing.Point(12, 15)
        Me.lblMonth.Name = "lblMonth"
        Me.lblMonth.Size = New System.Drawing.Size(160, 17)
        Me.lblMonth.TabIndex = 0
        Me.lblMonth.Text = "Month:"
        '
        'cboMonth
        '
        Me.cboMonth.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMonth.Location = New System.Drawing.Point(180, 12)
        Me.cboMonth.Name = "cboMonth"
        Me.cboMonth.Size = New System.Drawing.Size(120, 21)
        Me.cboMonth.TabIndex = 1
        '
        'lblFullTime
        '
        Me.lblFullTime.Location = New System.Drawing.Point(12, 42)
        Me.lblFullTime.Name = "lblFullTime"
        Me.lblFullTime.Size = New System.Drawing.Size(160, 17)
        Me.lblFullTime.TabIndex = 2
        Me.lblFullTime.Text = "Full-time employees:"
        '
        'txtFullTime
        '
        Me.txtFullTime.Location = New System.Drawing.Point(180, 39)
        Me.txtFullTime.Name = "txtFullTime"
        Me.txtFullTime.Size = New System.Drawing.Size(120, 20)
        Me.txtFullTime.TabIndex = 3
        Me.txtFullTime.Text = "0"
        '
        'lblPartTimeHours
        '
        Me.lblPartTimeHours.Location = New System.Drawing.Point(12, 68)
        Me.lblPartTimeHours.Name = "lblPartTimeHours"
        Me.lblPartTimeHours.Size = New System.Drawing.Size(160, 17)
        Me.lblPartTimeHours.TabIndex = 4
        Me.lblPartTimeHours.Text = "Part-time hours of the month:"
        '
        'txtPartTimeHours
        '
        Me.txtPartTimeHours.Location = New System.Drawing.Point(180, 65)
        Me.txtPartTimeHours.Name = "txtPartTimeHours"
        Me.txtPartTimeHours.Size = New System.Drawing.Size(120, 20)
        Me.txtPartTimeHours.TabIndex = 5
        Me.txtPartTimeHours.Text = "0"
        '
        'cmdCalculate
        '
        Me.cmdCalculate.Location = New System.Drawing.Point(320, 63)
        Me.cmdCalculate.Name = "cmdCalculate"
        Me.cmdCalculate.Size = New System.Drawing.Size(90, 23)
        Me.cmdCalculate.TabIndex = 6
        Me.cmdCalculate.Text = "Calculate"
        Me.cmdCalculate.UseVisualStyleBackColor = True
        '
        'lblMonthFte
        '
        Me.lblMonthFte.Location = New System.Drawing.Point(12, 95)
        Me.lblMonthFte.Name = "lblMonthFte"
        Me.lblMonthFte.Size = New System.Drawing.Size(400, 17)
        Me.lblMonthFte.TabIndex = 7
        '
        'grdMonths
        '
        Me.grdMonths.AllowUserToAddRows = False
        Me.grdMonths.AllowUserToDeleteRows = False
        Me.grdMonths.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.grdMonths.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdMonths.Location = New System.Drawing.Point(12, 118)
        Me.grdMonths.Name = "grdMonths"
        Me.grdMonths.ReadOnly = True
        Me.grdMonths.RowHeadersVisible = False
        Me.grdMonths.Size = New System.Drawing.Size(400, 290)
        Me.grdMonths.TabIndex = 8
        '
        'lblYearFte
        '
        Me.lblYearFte.Location = New System.Drawing.Point(12, 416)
        Me.lblYearFte.Name = "lblYearFte"
        Me.lblYearFte.Size = New System.Drawing.Size(400, 30)
        Me.lblYearFte.TabIndex = 9
        '
        'cmdClose
        '
        Me.cmdClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdClose.Location = New System.Drawing.Point(322, 452)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(90, 23)
        Me.cmdClose.TabIndex = 10
        Me.cmdClose.Text = "Close"
        Me.cmdClose.UseVisualStyleBackColor = True
        '
        'FteCalculator
        '
        Me.AcceptButton = Me.cmdCalculate
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.cmdClose
        Me.ClientSize = New System.Drawing.Size(424, 487)
        Me.Controls.Add(Me.cmdClose)
        Me.Controls.Add(Me.lblYearFte)
        Me.Controls.Add(Me.grdMonths)
        Me.Controls.Add(Me.lblMonthFte)
        Me.Controls.Add(Me.cmdCalculate)
        Me.Controls.Add(Me.txtPartTimeHours)
        Me.Controls.Add(Me.lblPartTimeHours)
        Me.Controls.Add(Me.txtFullTime)
        Me.Controls.Add(Me.lblFullTime)
        Me.Controls.Add(Me.cboMonth)
        Me.Controls.Add(Me.lblMonth)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FteCalculator"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "FTE Calculator"
        CType(Me.grdMonths, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblMonth As Label
    Friend WithEvents cboMonth As ComboBox
    Friend WithEvents lblFullTime As Label
    Friend WithEvents txtFullTime As TextBox
    Friend WithEvents lblPartTimeHours As Label
    Friend WithEvents txtPartTimeHours As TextBox
    Friend WithEvents cmdCalculate As Button
    Friend WithEvents lblMonthFte As Label
    Friend WithEvents grdMonths As DataGridView
    Friend WithEvents lblYearFte As Label
    Friend WithEvents cmdClose As Button
End Class
