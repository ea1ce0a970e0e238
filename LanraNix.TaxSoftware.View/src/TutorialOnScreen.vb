Imports LanraNix.TaxSoftware.ViewModel

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Friend Class TutorialOnScreen
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds components that are not controls. It stays Nothing until something assigns it, and
    ''' disposing an IContainer disposes every component that was added to it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' Every control is declared WithEvents, so a handler bound with a Handles clause follows the
    ''' field. Renaming or retyping a field breaks any Handles clause that names it.
    ''' </summary>
    Friend WithEvents Label1 As Label
    ''' <summary>
    ''' lblSupportLink and lblVideo are plain Label controls rather than LinkLabel. Any link
    ''' behaviour has to come from Label events such as Click, since a Label has no link styling and
    ''' no LinkClicked event of its own.
    ''' </summary>
    Friend WithEvents lblSupportLink As Label
    Friend WithEvents lblVideo As Label
    ''' <summary>
    ''' Declaration order has no effect on layout. Which control sits on top, and how docked
    ''' controls are arranged, follows the order in which they are added to their parent's Controls
    ''' collection.
    ''' </summary>
    Friend WithEvents Label45 As Label
    Friend WithEvents Label44 As Label
    Friend WithEvents Label42 As Label
    Friend WithEvents Label41 As Label
    Friend WithEvents Label33 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label2 As Label
    ''' <summary>
    ''' The msg and label fields before each fra panel and tab page carry that step's number. For
    ''' example, msg1_1 to msg1_4 and lblSupportStep1 come before fraStep1 and tabTutorial_TabPage1.
    ''' </summary>
    Friend WithEvents fraGuide As Panel
    ''' <summary>
    ''' Friend fields can be reached from any code in the same assembly. Renaming or removing a
    ''' control can therefore break code outside this partial class, not only Handles clauses.
    ''' </summary>
    Friend WithEvents tabTutorial_TabPage0 As TabPage
    Friend WithEvents lblSupportStep1 As Label
    Friend WithEvents Label49 As Label
    Friend WithEvents Label48 As Label
    Friend WithEvents Label46 As Label
    Friend WithEvents Label43 As Label
    Friend WithEvents Label30 As Label
    Friend WithEvents Label28 As Label
    Friend WithEvents Label23 As Label
    Friend WithEvents Label19 As Label
    Friend WithEvents Label18 As Label
    Friend WithEvents fraStep1 As Panel
    Friend WithEvents tabTutorial_TabPage1 As TabPage
    Friend WithEvents lblSupportStep2 As Label
    Friend WithEvents Label55 As Label
    Friend WithEvents Label54 As Label
    Friend WithEvents Label53 As Label
    Friend WithEvents Label50 As Label
    Friend WithEvents Label34 As Label
    Friend WithEvents Label36 As Label
    ''' <summary>
    ''' lblEmployee sits in the step 2 group, ahead of fraStep2. The similarly named lbEmployeeACA
    ''' sits in the ACA group that follows lbSupportACAstep2, so a change to one has a counterpart
    ''' to check in the other block.
    ''' </summary>
    Friend WithEvents lblEmployee As Label
    Friend WithEvents Label32 As Label
    Friend WithEvents Label31 As Label
    Friend WithEvents Label29 As Label
    Friend WithEvents Label26 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents fraStep2 As Panel
    Friend WithEvents tabTutorial_TabPage2 As TabPage
    Friend WithEvents lblSupportStep3 As Label
    Friend WithEvents Label60 As Label
    Friend WithEvents Label59 As Label
    Friend WithEvents Label57 As Label
    ''' <summary>
    ''' cmdNext and cmdClose come after the last tutorial step group and before the ACA block, so
    ''' they fall inside neither numbered sequence of fields.
    ''' </summary>
    Friend WithEvents cmdNext As Button
    Friend WithEvents cmdClose As Button
    ''' <summary>
    ''' The ACA block is laid out differently from the tutorial block. Each tabPageACA n is declared
    ''' just before Panel n+1 and lbSupportACAstep n, so tabPageACA2 is followed by Panel3 and then
    ''' lbSupportACAstep2. Visual Basic ignores case, so TabPageACA0 and tabPageACA0 name this same
    ''' field.
    ''' </summary>
    Friend WithEvents TabPageACA0 As TabPage
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Label14 As Label
    ''' <summary>
    ''' The ACA support labels use the lb prefix, while the tutorial ones use lbl. A search for
    ''' lblSupport finds only lblSupportLink and lblSupportStep1 to lblSupportStep3 and misses every
    ''' ACA label.
    ''' </summary>
    Friend WithEvents lbSupportACA As Label
    Friend WithEvents lbVideoACA As Label
    Friend WithEvents Label65 As Label
    Friend WithEvents Label66 As Label
    Friend WithEvents Label67 As Label
    Friend WithEvents Label68 As Label
    Friend WithEvents Label69 As Label
    Friend WithEvents Label70 As Label
    Friend WithEvents Label71 As Label
    Friend WithEvents Label72 As Label
    Friend WithEvents Label73 As Label
    Friend WithEvents Label74 As Label
    Friend WithEvents Label75 As Label
    Friend WithEvents Label76 As Label
    Friend WithEvents Label77 As Label
    Friend WithEvents Label78 As Label
    Friend WithEvents Label79 As Label
    Friend WithEvents tabPageACA1 As TabPage
    Friend WithEvents Panel2 As Panel
    Friend WithEvents lbSupportACAstep1 As Label
    Friend WithEvents Label81 As Label
    Friend WithEvents Label82 As Label
    Friend WithEvents Label83 As Label
    Friend WithEvents Label84 As Label
    Friend WithEvents Label85 As Label
    Friend WithEvents Label86 As Label
    Friend WithEvents Label87 As Label
    Friend WithEvents Label88 As Label
    Friend WithEvents Label89 As Label
    Friend WithEvents tabPageACA2 As TabPage
    Friend WithEvents Panel3 As Panel
    Friend WithEvents lbSupportACAstep2 As Label
    Friend WithEvents Label91 As Label
    Friend WithEvents Label92 As Label
    Friend WithEvents Label93 As Label
    Friend WithEvents Label94 As Label
    Friend WithEvents Label95 As Label
    Friend WithEvents Label96 As Label
    Friend WithEvents lbEmployeeACA As Label
    Friend WithEvents Label98 As Label
    Friend WithEvents Label99 As Label
    Friend WithEvents Label100 As Label
    Friend WithEvents Label101 As Label
    Friend WithEvents Label102 As Label
    Friend WithEvents Label103 As Label
    Friend WithEvents tabPageACA3 As TabPage
    Friend WithEvents Panel4 As Panel
    Friend WithEvents lbSupportACAstep3 As Label
    Friend WithEvents Label105 As Label
    Friend WithEvents Label106 As Label
    Friend WithEvents Label107 As Label
    Friend WithEvents Label108 As Label
    Friend WithEvents Label109 As Label
    Friend WithEvents Label110 As Label
    Friend WithEvents Label111 As Label
    Friend WithEvents Label112 As Label
    Friend WithEvents Label113 As Label
    Friend WithEvents Label114 As Label
    Friend WithEvents tabPageACA4 As TabPage
    Friend WithEvents Panel5 As Panel
    ''' <summary>
    ''' msgACA4_4 is the only RichTextBox among these fields. Unlike a Label, it can hold formatted
    ''' text and accepts user edits unless its ReadOnly property is set.
    ''' </summary>
    Friend WithEvents msgACA4_4 As RichTextBox
    Friend WithEvents lbSupportACAstep4 As Label
    Friend WithEvents Label116 As Label
    Friend WithEvents Label117 As Label
    Friend WithEvents Label118 As Label
    Friend WithEvents Label119 As Label
    Friend WithEvents Label120 As Label
    Friend WithEvents Label121 As Label
    Friend WithEvents Label122 As Label
    Friend WithEvents Label123 As Label
    Friend WithEvents Label124 As Label
    Friend WithEvents Label125 As Label
    Friend WithEvents Label126 As Label
    ''' <summary>
    ''' Label127 closes the ACA step 4 group, which runs from Panel5 and lbSupportACAstep4 through
    ''' Label116 to here. New step 4 fields belong before the view model field that follows.
    ''' </summary>
    Friend WithEvents Label127 As Label

    ''' <summary>
    ''' These view models are not declared WithEvents, so no Handles clause can bind to their
    ''' events. Any such wiring has to go through AddHandler, with a matching RemoveHandler.
    ''' </summary>
    Private _CurrMdiHostVm As MdiHostVm
End Class
