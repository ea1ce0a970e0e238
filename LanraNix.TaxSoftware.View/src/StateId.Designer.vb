<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class StateId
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
        Me.dgvStateIds = New System.Windows.Forms.DataGridView()
        Me.lblStateCode = New System.Windows.Forms.Label()
        Me.cboStateCode = New System.Windows.Forms.ComboBox()
        Me.lblStateId = New System.Windows.Forms.Label()
        Me.txtStateId = New System.Windows.Forms.TextBox()
        Me.btnAdd = New System.Windows.Forms.Button()
        Me.btnDelete = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'dgvStateIds
        '
        Me.dgvStateIds.AllowUserToAddRows = False
        Me.dgvStateIds.AllowUserToDeleteRows = False
        Me.dgvStateIds.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvStateIds.Location = New System.Drawing.Point(12, 12)
        Me.dgvStateIds.MultiSelect = False
        Me.dgvStateIds.Name = "dgvStateIds"
        Me.dgvStateIds.ReadOnly = True
        Me.dgvStateIds.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvStateIds.Size = New System.Drawing.Size(360, 180)
        Me.dgvStateIds.TabIndex = 0
        '
        'lblStateCode
        '
        Me.lblStateCode.AutoSize = True
        Me.lblStateCode.Location = New System.Drawing.Point(12, 207)
        Me.lblStateCode.Name = "lblStateCode"
        Me.lblStateCode.Size = New System.Drawing.Size(110, 13)
        Me.lblStateCode.TabIndex = 1
        Me.lblStateCode.Text = "State"
        '
        'cboStateCode
        '
        Me.cboStateCode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.cboStateCode.FormattingEnabled = True
        Me.cboStateCode.Location = New System.Drawing.Point(100, 204)
        Me.cboStateCode.Name = "cboStateCode"
        Me.cboStateCode.Size = New System.Drawing.Size(70, 21)
        Me.cboStateCode.TabIndex = 2
        '
        'lblStateId
        '
        Me.lblStateId.AutoSize = True
        Me.lblStateId.Location = New System.Drawing.Point(12, 233)
        Me.lblStateId.Name = "lblStateId"
        Me.lblStateId.Size = New System.Drawing.Size(110, 13)
        Me.lblStateId.TabIndex = 3
        Me.lblStateId.Text = "State ID number"
        '
        'txtStateId
        '
        Me.txtStateId.Location = New System.Drawing.Point(100, 230)
        Me.txtStateId.MaxLength = 20
        Me.txtStateId.Name = "txtStateId"
        Me.txtStateId.Size = New System.Drawing.Size(170, 20)
        Me.txtStateId.TabIndex = 4
        '
        'btnAdd
        '
        Me.btnAdd.Location = New System.Drawing.Point(282, 202)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(90, 25)
        Me.btnAdd.TabIndex = 5
        Me.btnAdd.Text = "Add"
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'btnDelete
        '
        Me.btnDelete.Location = New System.Drawing.Point(282, 228)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(90, 25)
        Me.btnDelete.TabIndex = 6
        Me.btnDelete.Text = "Delete"
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(282, 266)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(90, 25)
        Me.btnClose.TabIndex = 7
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'StateId
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnClose
        Me.ClientSize = New System.Drawing.Size(384, 303)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.txtStateId)
        Me.Controls.Add(Me.lblStateId)
        Me.Controls.Add(Me.cboStateCode)
        Me.Controls.Add(Me.lblStateCode)
        Me.Controls.Add(Me.dgvStateIds)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "StateId"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "State ID"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents dgvStateIds As System.Windows.Forms.DataGridView
    Friend WithEvents lblStateCode As System.Windows.Forms.Label
    Friend WithEvents cboStateCode As System.Windows.Forms.ComboBox
    Friend WithEvents lblStateId As System.Windows.Forms.Label
    Friend WithEvents txtStateId As System.Windows.Forms.TextBox
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
End Class
