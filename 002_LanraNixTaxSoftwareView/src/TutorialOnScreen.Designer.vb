Partial Class TutorialOnScreen
    Inherits System.Windows.Forms.Form

    Public WithEvents Label56 As Label
    Public WithEvents Label40 As Label
    Public WithEvents Label39 As Label
    Public WithEvents Label38 As Label
    Public WithEvents Label37 As Label
    Public WithEvents Label35 As Label
    Public WithEvents Label15 As Label
    Public WithEvents fraStep3 As Panel
    Public WithEvents tabTutorial_TabPage3 As TabPage
    Public WithEvents msgPrint_1 As RichTextBox
    Public WithEvents msgPrint_2 As RichTextBox
    Public WithEvents msgPrint_4 As RichTextBox
    Public WithEvents msgPrint_5 As RichTextBox
    Public WithEvents msgPrint_6 As RichTextBox
    Public WithEvents msgPrint_7 As RichTextBox
    Public WithEvents msgPrint_8 As RichTextBox
    Public WithEvents msgPrint_9 As RichTextBox
    Public WithEvents msgPrint_3 As RichTextBox
    Public WithEvents msgPrint_10 As RichTextBox
    Public WithEvents lblSupportStep4 As Label
    Public WithEvents Label64 As Label
    Public WithEvents Label63 As Label
    Public WithEvents Label62 As Label
    Public WithEvents Label61 As Label
    Public WithEvents Label58 As Label
    Public WithEvents Label51 As Label
    Public WithEvents Label27 As Label
    Public WithEvents Label25 As Label
    Public WithEvents Label24 As Label
    Public WithEvents Label22 As Label
    Public WithEvents Label21 As Label
    Public WithEvents Label20 As Label
    Public WithEvents Label17 As Label
    Public WithEvents Label16 As Label
    Public WithEvents fraStep4 As Panel
    Public WithEvents tabTutorial_TabPage4 As TabPage
    Public WithEvents tabTutorial As TabControl
    Public WithEvents chkDoNotShow As CheckBox
End Class
