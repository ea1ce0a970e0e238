Partial Friend Class TaxPrint
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not w Then
                For_Terminate_Renamed()
                w = True
            End If
            If components IsNot Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Public WithEvents cmdExit As Button
    Public WithEvents cmdPrint As Button
    Public WithEvents cmdPreview As Button
    Public WithEvents cmdHelp As Button
    Public WithEvents cmdDown As Button
    Public WithEvents cmdUp As Button
    Public WithEvents cmdSelectAll As Button
    Public WithEvents cmdTestPrint As Button
    Public WithEvents txtSearch As TextBox
    Public WithEvents optTop As RadioButton
    Public WithEvents optBottom As RadioButton
    Public WithEvents opt1096 As CheckBox
    Public WithEvents chkCorrected As CheckBox
    Public WithEvents fra1099 As GroupBox
    Public WithEvents cboTaxForm As System.Windows.Forms.ComboBox
    Public WithEvents chkEfile As CheckBox
    Public WithEvents optYes As RadioButton
    Public WithEvents optNo As RadioButton
    Public WithEvents lbTruncateSsn As Label
    Public WithEvents FraSSN As GroupBox
    Public WithEvents chkPrintInstructions As CheckBox
    Public WithEvents chkTotal As CheckBox
    Public WithEvents chkVoid As CheckBox
    Public WithEvents optPreprinted As RadioButton
    Public WithEvents optLaser As RadioButton
    Public WithEvents Picture1 As Panel
    Public WithEvents fraPrinting As GroupBox
    Public WithEvents optPage1 As RadioButton
    Public WithEvents optPage2 As RadioButton
    Public WithEvents optPage3 As RadioButton
    Public WithEvents fraPage1094C As Panel
    Public WithEvents optLandscape As RadioButton
    Public WithEvents optPortrait As RadioButton
    Public WithEvents fraOrientation As Panel
    Public WithEvents chkContinuation As CheckBox
    Public WithEvents chkB2 As CheckBox
    Public WithEvents chkBB As CheckBox
    Public WithEvents chk2 As CheckBox
    Public WithEvents chk1 As CheckBox
    Public WithEvents chkD As CheckBox
    Public WithEvents chkC As CheckBox
    Public WithEvents chkB As CheckBox
    Public WithEvents chkA As CheckBox
    Public WithEvents fraCopy As GroupBox
    Public WithEvents opt4Vert As RadioButton
    Public WithEvents opt4Horiz As RadioButton
    Public WithEvents opt3Up As RadioButton
    Public WithEvents opt2Up As RadioButton

    Private w As Boolean

End Class
