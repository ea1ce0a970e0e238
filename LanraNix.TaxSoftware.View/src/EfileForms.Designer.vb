<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EfileForms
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
        Me.lbPayerList = New System.Windows.Forms.Label()
        Me.SinglePayer = New System.Windows.Forms.RadioButton()
        Me.MultiplePayer = New System.Windows.Forms.RadioButton()
        Me.lbTaxFormList = New System.Windows.Forms.Label()
        Me.cboForm = New System.Windows.Forms.ComboBox()
        Me.lbPayer = New System.Windows.Forms.Label()
        Me.cboPayer = New System.Windows.Forms.ComboBox()
        Me.cboSort = New System.Windows.Forms.ComboBox()
        Me.labSelectToEfile = New System.Windows.Forms.Label()
        Me.labSelectEfiled = New System.Windows.Forms.Label()
        Me.RecipientsToEfile = New System.Windows.Forms.CheckedListBox()
        Me.RecipientsEfiled = New System.Windows.Forms.ListBox()
        Me.labRecipentOrPayers = New System.Windows.Forms.Label()
        Me.labRecipentsOrPayers = New System.Windows.Forms.Label()
        Me.btnEfile = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lbPayerList
        '
        Me.lbPayerList.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbPayerList.Location = New System.Drawing.Point(12, 12)
        Me.lbPayerList.Name = "lbPayerList"
        Me.lbPayerList.Size = New System.Drawing.Size(240, 17)
        Me.lbPayerList.TabIndex = 0
        Me.lbPayerList.Text = "Select to E-file:"
        '
        'SinglePayer
        '
        Me.SinglePayer.Checked = True
        Me.SinglePayer.Location = New System.Drawing.Point(12, 35)
        Me.SinglePayer.Name = "SinglePayer"
        Me.SinglePayer.Size = New System.Drawing.Size(160, 20)
        Me.SinglePayer.TabIndex = 1
        Me.SinglePayer.Text = "Single Payer"
        '
        'MultiplePayer
        '
        Me.MultiplePayer.Location = New System.Drawing.Point(180, 35)
        Me.MultiplePayer.Name = "MultiplePayer"
        Me.MultiplePayer.Size = New System.Drawing.Size(160, 20)
        Me.MultiplePayer.TabIndex = 2
        Me.MultiplePayer.Text = "Multiple Payers"
        '
        'lbTaxFormList
        '
        Me.lbTaxFormList.Location = New System.Drawing.Point(12, 76)
        Me.lbTaxFormList.Name = "lbTaxFormList"
        Me.lbTaxFormList.Size = New System.Drawing.Size(240, 17)
        Me.lbTaxFormList.TabIndex = 3
        Me.lbTaxFormList.Text = "Select Tax Form:"
        '
        'cboForm
        '
        Me.cboForm.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboForm.Location = New System.Drawing.Point(260, 74)
        Me.cboForm.Name = "cboForm"
        Me.cboForm.Size = New System.Drawing.Size(243, 21)
        Me.cboForm.TabIndex = 4
        '
        'lbPayer
        '
        Me.lbPayer.Location = New System.Drawing.Point(12, 130)
        Me.lbPayer.Name = "lbPayer"
        Me.lbPayer.Size = New System.Drawing.Size(240, 17)
        Me.lbPayer.TabIndex = 5
        Me.lbPayer.Text = "Select Payer: "
        '
        'cboPayer
        '
        Me.cboPayer.Location = New System.Drawing.Point(260, 128)
        Me.cboPayer.Name = "cboPayer"
        Me.cboPayer.Size = New System.Drawing.Size(243, 21)
        Me.cboPayer.TabIndex = 6
        Me.cboPayer.Text = "Select Payer"
        '
        'cboSort
        '
        Me.cboSort.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSort.Location = New System.Drawing.Point(12, 156)
        Me.cboSort.Name = "cboSort"
        Me.cboSort.Size = New System.Drawing.Size(243, 21)
        Me.cboSort.TabIndex = 7
        '
        'labSelectToEfile
        '
        Me.labSelectToEfile.Location = New System.Drawing.Point(12, 187)
        Me.labSelectToEfile.Name = "labSelectToEfile"
        Me.labSelectToEfile.Size = New System.Drawing.Size(243, 17)
        Me.labSelectToEfile.TabIndex = 8
        Me.labSelectToEfile.Text = "Select Recipients to E-file"
        '
        'labSelectEfiled
        '
        Me.labSelectEfiled.Location = New System.Drawing.Point(268, 187)
        Me.labSelectEfiled.Name = "labSelectEfiled"
        Me.labSelectEfiled.Size = New System.Drawing.Size(243, 17)
        Me.labSelectEfiled.TabIndex = 9
        Me.labSelectEfiled.Text = "Recipients E-filed"
        '
        'RecipientsToEfile
        '
        Me.RecipientsToEfile.CheckOnClick = True
        Me.RecipientsToEfile.Location = New System.Drawing.Point(12, 205)
        Me.RecipientsToEfile.Name = "RecipientsToEfile"
        Me.RecipientsToEfile.Size = New System.Drawing.Size(243, 214)
        Me.RecipientsToEfile.TabIndex = 10
        '
        'RecipientsEfiled
        '
        Me.RecipientsEfiled.Location = New System.Drawing.Point(268, 205)
        Me.RecipientsEfiled.Name = "RecipientsEfiled"
        Me.RecipientsEfiled.Size = New System.Drawing.Size(243, 214)
        Me.RecipientsEfiled.TabIndex = 11
        '
        'labRecipentOrPayers
        '
        Me.labRecipentOrPayers.Location = New System.Drawing.Point(12, 425)
        Me.labRecipentOrPayers.Name = "labRecipentOrPayers"
        Me.labRecipentOrPayers.Size = New System.Drawing.Size(243, 17)
        Me.labRecipentOrPayers.TabIndex = 12
        Me.labRecipentOrPayers.Text = "Recipients"
        '
        'labRecipentsOrPayers
        '
        Me.labRecipentsOrPayers.Location = New System.Drawing.Point(268, 425)
        Me.labRecipentsOrPayers.Name = "labRecipentsOrPayers"
        Me.labRecipentsOrPayers.Size = New System.Drawing.Size(243, 17)
        Me.labRecipentsOrPayers.TabIndex = 13
        Me.labRecipentsOrPayers.Text = "Recipients"
        '
        'btnEfile
        '
        Me.btnEfile.Location = New System.Drawing.Point(416, 450)
        Me.btnEfile.Name = "btnEfile"
        Me.btnEfile.Size = New System.Drawing.Size(95, 27)
        Me.btnEfile.TabIndex = 14
        Me.btnEfile.Text = "E-file"
        Me.btnEfile.UseVisualStyleBackColor = True
        '
        'EfileForms
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.btnEfile)
        Me.Controls.Add(Me.labRecipentsOrPayers)
        Me.Controls.Add(Me.labRecipentOrPayers)
        Me.Controls.Add(Me.RecipientsEfiled)
        Me.Controls.Add(Me.RecipientsToEfile)
        Me.Controls.Add(Me.labSelectEfiled)
        Me.Controls.Add(Me.labSelectToEfile)
        Me.Controls.Add(Me.cboSort)
        Me.Controls.Add(Me.cboPayer)
        Me.Controls.Add(Me.lbPayer)
        Me.Controls.Add(Me.cboForm)
        Me.Controls.Add(Me.lbTaxFormList)
        Me.Controls.Add(Me.MultiplePayer)
        Me.Controls.Add(Me.SinglePayer)
        Me.Controls.Add(Me.lbPayerList)
        Me.ClientSize = New System.Drawing.Size(525, 490)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "EfileForms"
        Me.Text = "E-file My Forms"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbPayerList As System.Windows.Forms.Label
    Friend WithEvents SinglePayer As System.Windows.Forms.RadioButton
    Friend WithEvents MultiplePayer As System.Windows.Forms.RadioButton
    Friend WithEvents lbTaxFormList As System.Windows.Forms.Label
    Friend WithEvents cboForm As System.Windows.Forms.ComboBox
    Friend WithEvents lbPayer As System.Windows.Forms.Label
    Friend WithEvents cboPayer As System.Windows.Forms.ComboBox
    Friend WithEvents cboSort As System.Windows.Forms.ComboBox
    Friend WithEvents labSelectToEfile As System.Windows.Forms.Label
    Friend WithEvents labSelectEfiled As System.Windows.Forms.Label
    Friend WithEvents RecipientsToEfile As System.Windows.Forms.CheckedListBox
    Friend WithEvents RecipientsEfiled As System.Windows.Forms.ListBox
    Friend WithEvents labRecipentOrPayers As System.Windows.Forms.Label
    Friend WithEvents labRecipentsOrPayers As System.Windows.Forms.Label
    Friend WithEvents btnEfile As System.Windows.Forms.Button
End Class
