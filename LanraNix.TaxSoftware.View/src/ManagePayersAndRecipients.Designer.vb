<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ManagePayersAndRecipients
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
        Me.lblPayers = New System.Windows.Forms.Label()
        Me.lstPayers = New System.Windows.Forms.ListBox()
        Me.btnAddPayer = New System.Windows.Forms.Button()
        Me.btnEditPayer = New System.Windows.Forms.Button()
        Me.btnDeletePayer = New System.Windows.Forms.Button()
        Me.lblRecipients = New System.Windows.Forms.Label()
        Me.lstRecipients = New System.Windows.Forms.ListBox()
        Me.btnAddRecipient = New System.Windows.Forms.Button()
        Me.btnEditRecipient = New System.Windows.Forms.Button()
        Me.btnDeleteRecipient = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lblPayers
        '
        Me.lblPayers.AutoSize = True
        Me.lblPayers.Location = New System.Drawing.Point(12, 12)
        Me.lblPayers.Name = "lblPayers"
        Me.lblPayers.Size = New System.Drawing.Size(110, 13)
        Me.lblPayers.TabIndex = 0
        Me.lblPayers.Text = "Payers"
        '
        'lstPayers
        '
        Me.lstPayers.FormattingEnabled = True
        Me.lstPayers.IntegralHeight = False
        Me.lstPayers.Location = New System.Drawing.Point(12, 30)
        Me.lstPayers.Name = "lstPayers"
        Me.lstPayers.Size = New System.Drawing.Size(280, 300)
        Me.lstPayers.TabIndex = 1
        '
        'btnAddPayer
        '
        Me.btnAddPayer.Location = New System.Drawing.Point(12, 338)
        Me.btnAddPayer.Name = "btnAddPayer"
        Me.btnAddPayer.Size = New System.Drawing.Size(90, 25)
        Me.btnAddPayer.TabIndex = 2
        Me.btnAddPayer.Text = "Add"
        Me.btnAddPayer.UseVisualStyleBackColor = True
        '
        'btnEditPayer
        '
        Me.btnEditPayer.Location = New System.Drawing.Point(107, 338)
        Me.btnEditPayer.Name = "btnEditPayer"
        Me.btnEditPayer.Size = New System.Drawing.Size(90, 25)
        Me.btnEditPayer.TabIndex = 3
        Me.btnEditPayer.Text = "Edit"
        Me.btnEditPayer.UseVisualStyleBackColor = True
        '
        'btnDeletePayer
        '
        Me.btnDeletePayer.Location = New System.Drawing.Point(202, 338)
        Me.btnDeletePayer.Name = "btnDeletePayer"
        Me.btnDeletePayer.Size = New System.Drawing.Size(90, 25)
        Me.btnDeletePayer.TabIndex = 4
        Me.btnDeletePayer.Text = "Delete"
        Me.btnDeletePayer.UseVisualStyleBackColor = True
        '
        'lblRecipients
        '
        Me.lblRecipients.AutoSize = True
        Me.lblRecipients.Location = New System.Drawing.Point(310, 12)
        Me.lblRecipients.Name = "lblRecipients"
        Me.lblRecipients.Size = New System.Drawing.Size(110, 13)
        Me.lblRecipients.TabIndex = 5
        Me.lblRecipients.Text = "Recipients of the selected payer"
        '
        'lstRecipients
        '
        Me.lstRecipients.FormattingEnabled = True
        Me.lstRecipients.IntegralHeight = False
        Me.lstRecipients.Location = New System.Drawing.Point(310, 30)
        Me.lstRecipients.Name = "lstRecipients"
        Me.lstRecipients.Size = New System.Drawing.Size(280, 300)
        Me.lstRecipients.TabIndex = 6
        '
        'btnAddRecipient
        '
        Me.btnAddRecipient.Location = New System.Drawing.Point(310, 338)
        Me.btnAddRecipient.Name = "btnAddRecipient"
        Me.btnAddRecipient.Size = New System.Drawing.Size(90, 25)
        Me.btnAddRecipient.TabIndex = 7
        Me.btnAddRecipient.Text = "Add"
        Me.btnAddRecipient.UseVisualStyleBackColor = True
        '
        'btnEditRecipient
        '
        Me.btnEditRecipient.Location = New System.Drawing.Point(405, 338)
        Me.btnEditRecipient.Name = "btnEditRecipient"
        Me.btnEditRecipient.Size = New System.Drawing.Size(90, 25)
        Me.btnEditRecipient.TabIndex = 8
        Me.btnEditRecipient.Text = "Edit"
        Me.btnEditRecipient.UseVisualStyleBackColor = True
        '
        'btnDeleteRecipient
        '
        Me.btnDeleteRecipient.Location = New System.Drawing.Point(500, 338)
        Me.btnDeleteRecipient.Name = "btnDeleteRecipient"
        Me.btnDeleteRecipient.Size = New System.Drawing.Size(90, 25)
        Me.btnDeleteRecipient.TabIndex = 9
        Me.btnDeleteRecipient.Text = "Delete"
        Me.btnDeleteRecipient.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(500, 378)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(90, 25)
        Me.btnClose.TabIndex = 10
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'ManagePayersAndRecipients
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(602, 415)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnDeleteRecipient)
        Me.Controls.Add(Me.btnEditRecipient)
        Me.Controls.Add(Me.btnAddRecipient)
        Me.Controls.Add(Me.lstRecipients)
        Me.Controls.Add(Me.lblRecipients)
        Me.Controls.Add(Me.btnDeletePayer)
        Me.Controls.Add(Me.btnEditPayer)
        Me.Controls.Add(Me.btnAddPayer)
        Me.Controls.Add(Me.lstPayers)
        Me.Controls.Add(Me.lblPayers)
        Me.Name = "ManagePayersAndRecipients"
        Me.Text = "Manage Payers & Recipients"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblPayers As System.Windows.Forms.Label
    Friend WithEvents lstPayers As System.Windows.Forms.ListBox
    Friend WithEvents btnAddPayer As System.Windows.Forms.Button
    Friend WithEvents btnEditPayer As System.Windows.Forms.Button
    Friend WithEvents btnDeletePayer As System.Windows.Forms.Button
    Friend WithEvents lblRecipients As System.Windows.Forms.Label
    Friend WithEvents lstRecipients As System.Windows.Forms.ListBox
    Friend WithEvents btnAddRecipient As System.Windows.Forms.Button
    Friend WithEvents btnEditRecipient As System.Windows.Forms.Button
    Friend WithEvents btnDeleteRecipient As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
End Class
