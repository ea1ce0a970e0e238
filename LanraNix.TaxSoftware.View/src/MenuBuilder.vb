' Configures the shared MdiHost window for one product variant: MenuLsl, MenuTfp and MenuAca each
' set the window's icon and background, hide or disable menu and popup items, and then decide the
' e-file menu state from the first row of a SQLite query. The caller picks exactly one Menu
' method. None of these methods ever makes a form item visible again, so each expects MdiHost in
' its designer state. For example, calling MenuTfp after MenuAca would leave the 1096 and W-2
' items hidden. The e-file logic is repeated in all three methods: first the IsUsed column decides
' it, then the PartnerWebsite column overrides three of the items.
Option Explicit On
Option Strict On

Imports System.Configuration
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.Utilities

''' <summary>
''' Holds no state; every method works directly on the controls of MdiHost, so the results last only
''' as long as that window's controls do.
''' </summary>
Public Class MenuBuilder


    ''' <summary>
    ''' Construction changes nothing on MdiHost; all visible effects come from calling one of the
    ''' Menu methods afterwards.
    ''' </summary>
    Public Sub New(ApplicationPermission As ApplicationPermissionEnum)
    End Sub
    ''' <summary>
    ''' Sets up the LSL variant, which keeps the full set of form menus and only hides the FTE
    ''' calculator. It then sets the e-file items and fills the 1095-B/1095-C tooltips with text
    ''' saying those forms can't be e-filed.
    ''' </summary>
    Public Sub MenuLsl()
        ' The FTE calculator is turned off in both Enabled and Visible, so a later caller that
        ' only sets Visible back to True would still show a greyed-out item.
        MdiHost.FTECalculator.Enabled = False
        MdiHost.FTECalculator.Visible = False

        ' Icon and background come from the compiled resources, so swapping the branding means
        ' replacing resources, not editing this code.
        MdiHost.Icon = My.Resources.Resources.LSL_App
        MdiHost.BackgroundImage = My.Resources.Resources.LSL_Background

        ' The connection string is looked up by name in the application config. If the
        ' "TaxSoftwareConnection" entry is missing, the indexer returns Nothing and ToString
        ' throws before any e-file item is touched.
        Dim myConstDataModule As String = ConfigurationManager.ConnectionStrings("TaxSoftwareConnection").ToString
        Dim MyLocalDs As DataSet
        ' Only row 0 of table 0 is read below. An empty result makes Rows(0) throw
        ' IndexOutOfRangeException, leaving the icon and form items already changed but the e-file
        ' items untouched.
        MyLocalDs = DbUtils.ExecuteSqLiteDataset(myConstDataModule, QueryBuilder.GetPreparer)

        ' The check is an exact, case-sensitive string compare against "True". A Boolean column
        ' converts to "True" through ToString, while a DBNull value converts to an empty string
        ' and falls to the Else branch, which leaves only the account item enabled.
        If (MyLocalDs.Tables(0).Rows(0).Item("IsUsed").ToString = "True") Then

            If (Not String.IsNullOrEmpty(MyLocalDs.Tables(0).Rows(0).Item("IsUsed").ToString())) Then

                MdiHost.mnuEfileAccount.Enabled = False
                MdiHost.mnuElectronicFiling.Enabled = True
                MdiHost.mnuEfileProgress.Enabled = True
                MdiHost.mnuEfileSite.Enabled = True
                MdiHost.mnuEfileSettings.Enabled = True

            Else
                MdiHost.mnuEfileAccount.Enabled = True
                MdiHost.mnuElectronicFiling.Enabled = False
                MdiHost.mnuEfileProgress.Enabled = False
                MdiHost.mnuEfileSite.Enabled = False
                MdiHost.mnuEfileSettings.Enabled = False
            End If

        Else
            ' Without an IsUsed value of "True", the account item stays usable so an e-file
            ' account can be set up, and the other four e-file items are disabled.
            MdiHost.mnuEfileAccount.Enabled = True
            MdiHost.mnuElectronicFiling.Enabled = False
            MdiHost.mnuEfileProgress.Enabled = False
            MdiHost.mnuEfileSite.Enabled = False
            MdiHost.mnuEfileSettings.Enabled = False
        End If
        ' This block runs after the IsUsed decision and overwrites Progress, Site and Settings, so
        ' PartnerWebsite alone decides those three. For example, IsUsed "True" with an empty
        ' PartnerWebsite leaves ElectronicFiling enabled but the other three disabled. IsUsed
        ' "False" with a non-empty PartnerWebsite leaves Account enabled, ElectronicFiling
        ' disabled and the other three enabled.
        If (Not String.IsNullOrEmpty(MyLocalDs.Tables(0).Rows(0).Item("PartnerWebsite").ToString())) Then
            MdiHost.mnuEfileProgress.Enabled = True
            MdiHost.mnuEfileSite.Enabled = True
            MdiHost.mnuEfileSettings.Enabled = True
        Else
            MdiHost.mnuEfileProgress.Enabled = False
            MdiHost.mnuEfileSite.Enabled = False
            MdiHost.mnuEfileSettings.Enabled = False
        End If

        ' The tooltip strings are built with vbNewLine breaks because ToolStrip tooltips do not
        ' wrap long text by themselves. The closing sentence is the one that differs from
        ' MenuAca's copy.
        Dim toolTip1095B As String = "Use Form 1095-B to report certain information to the IRS and to taxpayers " & vbNewLine
        toolTip1095B &= "about individuals who are covered by minimum essential coverage and " & vbNewLine
        toolTip1095B &= "therefore are not liable for the individual shared responsibility payment."
        toolTip1095B &= vbNewLine & vbNewLine & "This form can't be e-filed through the software." & vbNewLine
        Dim toolTip1095C As String = "Employers with 50 or more full-time employees " & vbNewLine
        toolTip1095C &= "(including full-time equivalent employees) use Form 1095-C to report " & vbNewLine
        toolTip1095C &= "the information required under sections 6055 and 6056 about offers of " & vbNewLine
        toolTip1095C &= "health coverage and enrollment in health coverage for their employees. " & vbNewLine
        toolTip1095C &= "Form 1095-C is used to report information about each employee. " & vbNewLine
        toolTip1095C &= "Form 1095-C is also used in determining the eligibility of employees for the premium tax credit. " & vbNewLine
        toolTip1095C &= "Employers that offer employer-sponsored self-insured coverage also use Form 1095-C to report " & vbNewLine
        toolTip1095C &= "information to the IRS and to employees about individuals who have minimum essential coverage " & vbNewLine
        toolTip1095C &= "liable for the individual under the employer plan and therefore are not " & vbNewLine
        toolTip1095C &= "shared responsibility payment for the months that they are covered under the plan."
        toolTip1095C &= vbNewLine & vbNewLine & "This form can't be e-filed through the software." & vbNewLine

        ' The same text goes to both the main-menu item and the matching popup item, so the two
        ' entry points show the same help.
        MdiHost.mnu1095B.ToolTipText = toolTip1095B

        MdiHost.mnu1095C.ToolTipText = toolTip1095C

        MdiHost.popup1095B.ToolTipText = toolTip1095B

        MdiHost.popup1095C.ToolTipText = toolTip1095C

    End Sub
    ''' <summary>
    ''' Sets up the TFP variant. It hides the whole ACA group (1094/1095 forms), a set of less
    ''' common information-return forms, the W-2c/W-3c corrections, their separators and the upgrade
    ''' item. The main and popup menus are treated the same way, then the e-file rules shared with
    ''' MenuLsl are applied.
    ''' </summary>
    Public Sub MenuTfp()

        ' Each form item is both disabled and hidden. Disabling also keeps any shortcut key on a
        ' hidden item from opening the form.
        MdiHost.FTECalculator.Enabled = False
        MdiHost.FTECalculator.Visible = False
        MdiHost.mnuACA.Visible = False
        MdiHost.mnu1094B.Enabled = False
        MdiHost.mnu1094B.Visible = False
        MdiHost.mnu1094C.Enabled = False
        MdiHost.mnu1094C.Visible = False
        MdiHost.mnu1095B.Enabled = False
        MdiHost.mnu1095B.Visible = False
        MdiHost.mnu1095C.Enabled = False
        MdiHost.mnu1095C.Visible = False
        MdiHost.mnu1098E.Enabled = False
        MdiHost.mnu1098E.Visible = False
        MdiHost.mnu1099A.Enabled = False
        MdiHost.mnu1099A.Visible = False
        MdiHost.mnu1099Cap.Enabled = False
        MdiHost.mnu1099Cap.Visible = False
        MdiHost.mnu1099G.Enabled = False
        MdiHost.mnu1099G.Visible = False
        MdiHost.mnu1099Ltc.Enabled = False
        MdiHost.mnu1099Ltc.Visible = False
        MdiHost.mnu1099Oid.Enabled = False
        MdiHost.mnu1099Oid.Visible = False
        MdiHost.mnu1099Patr.Enabled = False
        MdiHost.mnu1099Patr.Visible = False
        MdiHost.mnu1099Q.Enabled = False
        MdiHost.mnu1099Q.Visible = False
        MdiHost.mnu1099Sa.Enabled = False
        MdiHost.mnu1099Sa.Visible = False
        MdiHost.mnuW2g.Enabled = False
        MdiHost.mnuW2g.Visible = False
        MdiHost.mnu3921.Enabled = False
        MdiHost.mnu3921.Visible = False
        MdiHost.mnu3922.Enabled = False
        MdiHost.mnu3922.Visible = False
        MdiHost.mnu5498.Enabled = False
        MdiHost.mnu5498.Visible = False
        MdiHost.mnu5498Esa.Enabled = False
        MdiHost.mnu5498Esa.Visible = False
        MdiHost.mnu5498sa.Enabled = False
        MdiHost.mnu5498sa.Visible = False
        MdiHost.mnuW2c.Enabled = False
        MdiHost.mnuW2c.Visible = False
        MdiHost.mnuW3C.Enabled = False
        MdiHost.mnuW3C.Visible = False
        ' Separators are only hidden. Once the form items around them disappear, visible
        ' separators would show up as stray divider lines.
        MdiHost.mnuSepTax3.Visible = False
        MdiHost.mnuSepTax4.Visible = False
        MdiHost.mnuSepTax5.Visible = False
        MdiHost.mnuSepTax6.Visible = False
        MdiHost.mnuDivider5.Visible = False
        MdiHost.mnuUpgradeToXL.Visible = False

        ' The popup items mirror the main-menu items above one by one. A form added to or removed
        ' from one list needs the same change here, or it stays reachable through the other menu.
        MdiHost.popup1094B.Enabled = False
        MdiHost.popup1094B.Visible = False
        MdiHost.popup1094C.Enabled = False
        MdiHost.popup1094C.Visible = False
        MdiHost.popup1095B.Enabled = False
        MdiHost.popup1095B.Visible = False
        MdiHost.popup1095C.Enabled = False
        MdiHost.popup1095C.Visible = False
        MdiHost.popup1098E.Enabled = False
        MdiHost.popup1098E.Visible = False
        MdiHost.popup1099A.Enabled = False
        MdiHost.popup1099A.Visible = False
        MdiHost.popup1099Cap.Enabled = False
        MdiHost.popup1099Cap.Visible = False
        MdiHost.popup1099G.Enabled = False
        MdiHost.popup1099G.Visible = False
        MdiHost.popup1099Ltc.Enabled = False
        MdiHost.popup1099Ltc.Visible = False
        MdiHost.popup1099Oid.Enabled = False
        MdiHost.popup1099Oid.Visible = False
        MdiHost.popup1099Patr.Enabled = False
        MdiHost.popup1099Patr.Visible = False
        MdiHost.popup1099Q.Enabled = False
        MdiHost.popup1099Q.Visible = False
        MdiHost.popup1099Sa.Enabled = False
        MdiHost.popup1099Sa.Visible = False
        MdiHost.popupW2g.Enabled = False
        MdiHost.popupW2g.Visible = False
        MdiHost.popup3921.Enabled = False
        MdiHost.popup3921.Visible = False
        MdiHost.popup3922.Enabled = False
        MdiHost.popup3922.Visible = False
        MdiHost.popup5498.Enabled = False
        MdiHost.popup5498.Visible = False
        MdiHost.popup5498Esa.Enabled = False
        MdiHost.popup5498Esa.Visible = False
        MdiHost.popup5498Sa.Enabled = False
        MdiHost.popup5498Sa.Visible = False
        MdiHost.popupW2c.Enabled = False
        MdiHost.popupW2c.Visible = False
        MdiHost.popupW3c.Enabled = False
        MdiHost.popupW3c.Visible = False

        ' The ToolStripMenuItemACA group header and its separators are hidden so the popup menu
        ' has no empty ACA section. No tooltips are set in this variant because the 1095 items are
        ' hidden.
        MdiHost.mnuACA.Visible = False
        MdiHost.ToolStripMenuItemACA.Visible = False
        MdiHost.ToolStripSeparator3.Visible = False
        MdiHost.ToolStripSeparator4.Visible = False
        MdiHost.ToolStripSeparator5.Visible = False
        MdiHost.ToolStripSeparator6.Visible = False

        ' TFP branding replaces whatever icon and background the designer or an earlier call put
        ' on MdiHost.
        MdiHost.Icon = My.Resources.Resources.TFP_App
        MdiHost.BackgroundImage = My.Resources.Resources.TFP_background

        ' The e-file query and rules here are the same as in MenuLsl. The IsUsed branch sets all
        ' five items, then PartnerWebsite overrides Progress, Site and Settings.
        Dim myConstDataModule As String = ConfigurationManager.ConnectionStrings("TaxSoftwareConnection").ToString
        Dim MyLocalDs As DataSet
        MyLocalDs = DbUtils.ExecuteSqLiteDataset(myConstDataModule, QueryBuilder.GetPreparer)

        ' A DBNull in IsUsed gives an empty string here, which fails the compare and disables
        ' ElectronicFiling.
        If (MyLocalDs.Tables(0).Rows(0).Item("IsUsed").ToString = "True") Then

            If (Not String.IsNullOrEmpty(MyLocalDs.Tables(0).Rows(0).Item("IsUsed").ToString())) Then

                MdiHost.mnuEfileAccount.Enabled = False
                MdiHost.mnuElectronicFiling.Enabled = True
                MdiHost.mnuEfileProgress.Enabled = True
                MdiHost.mnuEfileSite.Enabled = True
                MdiHost.mnuEfileSettings.Enabled = True

            Else
                MdiHost.mnuEfileAccount.Enabled = True
                MdiHost.mnuElectronicFiling.Enabled = False
                MdiHost.mnuEfileProgress.Enabled = False
                MdiHost.mnuEfileSite.Enabled = False
                MdiHost.mnuEfileSettings.Enabled = False
            End If

        Else
            MdiHost.mnuEfileAccount.Enabled = True
            MdiHost.mnuElectronicFiling.Enabled = False
            MdiHost.mnuEfileProgress.Enabled = False
            MdiHost.mnuEfileSite.Enabled = False
            MdiHost.mnuEfileSettings.Enabled = False
        End If
        ' Because this runs last, a non-empty PartnerWebsite enables Progress, Site and Settings
        ' even when IsUsed did not read "True".
        If (Not String.IsNullOrEmpty(MyLocalDs.Tables(0).Rows(0).Item("PartnerWebsite").ToString())) Then
            MdiHost.mnuEfileProgress.Enabled = True
            MdiHost.mnuEfileSite.Enabled = True
            MdiHost.mnuEfileSettings.Enabled = True
        Else
            MdiHost.mnuEfileProgress.Enabled = False
            MdiHost.mnuEfileSite.Enabled = False
            MdiHost.mnuEfileSettings.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Sets up the ACA variant. It shows the FTE calculator and hides every non-ACA form along with
    ''' its separators. It relabels the data menus for companies and employees, enables the benefit
    ''' menu and marks the 1095 forms as e-fileable. The e-file state is then decided from the
    ''' database the same way as in the other variants.
    ''' </summary>
    Public Sub MenuAca()

        ' This is the only method that sets the FTE calculator to enabled and visible; the other
        ' two turn it off.
        MdiHost.FTECalculator.Enabled = True
        MdiHost.FTECalculator.Visible = True
        ' What stays visible here is the 1094/1095 items and the rest of the ACA menu. Every other
        ' form menu item is disabled and hidden, down to the W-2c entry.
        MdiHost.mnu1096.Enabled = False
        MdiHost.mnu1096.Visible = False
        MdiHost.mnuW3.Enabled = False
        MdiHost.mnuW3.Visible = False
        MdiHost.mnuW3C.Enabled = False
        MdiHost.mnuW3C.Visible = False
        MdiHost.mnu1098.Enabled = False
        MdiHost.mnu1098.Visible = False
        MdiHost.mnu1098E.Enabled = False
        MdiHost.mnu1098E.Visible = False
        MdiHost.mnu1098T.Enabled = False
        MdiHost.mnu1098T.Visible = False
        MdiHost.mnu1099A.Enabled = False
        MdiHost.mnu1099A.Visible = False
        MdiHost.mnu1099B.Enabled = False
        MdiHost.mnu1099B.Visible = False
        MdiHost.mnu1099C.Enabled = False
        MdiHost.mnu1099C.Visible = False
        MdiHost.mnu1099Cap.Enabled = False
        MdiHost.mnu1099Cap.Visible = False
        MdiHost.mnu1099Div.Enabled = False
        MdiHost.mnu1099Div.Visible = False
        MdiHost.mnu1099G.Enabled = False
        MdiHost.mnu1099G.Visible = False
        MdiHost.mnu1099Int.Enabled = False
        MdiHost.mnu1099Int.Visible = False
        MdiHost.mnu1099Ltc.Enabled = False
        MdiHost.mnu1099Ltc.Visible = False
        MdiHost.mnu1099misc.Enabled = False
        MdiHost.mnu1099misc.Visible = False
        MdiHost.mnu1099Oid.Enabled = False
        MdiHost.mnu1099Oid.Visible = False
        MdiHost.mnu1099Patr.Enabled = False
        MdiHost.mnu1099Patr.Visible = False
        MdiHost.mnu1099Q.Enabled = False
        MdiHost.mnu1099Q.Visible = False
        MdiHost.mnu1099R.Enabled = False
        MdiHost.mnu1099R.Visible = False
        MdiHost.mnu1099S.Enabled = False
        MdiHost.mnu1099S.Visible = False
        MdiHost.mnu1099Sa.Enabled = False
        MdiHost.mnu1099Sa.Visible = False
        MdiHost.mnuW2g.Enabled = False
        MdiHost.mnuW2g.Visible = False
        MdiHost.mnu3921.Enabled = False
        MdiHost.mnu3921.Visible = False
        MdiHost.mnu3922.Enabled = False
        MdiHost.mnu3922.Visible = False
        MdiHost.mnu5498.Enabled = False
        MdiHost.mnu5498.Visible = False
        MdiHost.mnu5498Esa.Enabled = False
        MdiHost.mnu5498Esa.Visible = False
        MdiHost.mnu5498sa.Enabled = False
        MdiHost.mnu5498sa.Visible = False
        MdiHost.mnuW2.Enabled = False
        MdiHost.mnuW2.Visible = False
        MdiHost.mnuW2c.Enabled = False
        MdiHost.mnuW2c.Visible = False
        ' These are group headers and separators rather than forms, so only Visible is changed;
        ' hiding them removes the empty employee and non-employee sections.
        MdiHost.mnuNonEmpForm.Visible = False
        MdiHost.mnuSepTax1.Visible = False
        MdiHost.mnuSepTax2.Visible = False
        MdiHost.mnuSepTax3.Visible = False
        MdiHost.mnuSepTax4.Visible = False
        MdiHost.mnuSepTax5.Visible = False
        MdiHost.mnuEmpForms.Visible = False
        MdiHost.mnuSepTax6.Visible = False
        MdiHost.mnuDivider5.Visible = False
        MdiHost.mnuUpgradeToXL.Visible = False

        ' The popup list mirrors the main-menu list above, item for item, and the two must be kept
        ' in step.
        MdiHost.popup1096.Enabled = False
        MdiHost.popup1096.Visible = False
        MdiHost.popupW3.Enabled = False
        MdiHost.popupW3.Visible = False
        MdiHost.popupW3c.Enabled = False
        MdiHost.popupW3c.Visible = False
        MdiHost.popup1098.Enabled = False
        MdiHost.popup1098.Visible = False
        MdiHost.popup1098E.Enabled = False
        MdiHost.popup1098E.Visible = False
        MdiHost.popup1098T.Enabled = False
        MdiHost.popup1098T.Visible = False
        MdiHost.popup1099A.Enabled = False
        MdiHost.popup1099A.Visible = False
        MdiHost.popup1099B.Enabled = False
        MdiHost.popup1099B.Visible = False
        MdiHost.popup1099C.Enabled = False
        MdiHost.popup1099C.Visible = False
        MdiHost.popup1099Cap.Enabled = False
        MdiHost.popup1099Cap.Visible = False
        MdiHost.popup1099Div.Enabled = False
        MdiHost.popup1099Div.Visible = False
        MdiHost.popup1099G.Enabled = False
        MdiHost.popup1099G.Visible = False
        MdiHost.popup1099Int.Enabled = False
        MdiHost.popup1099Int.Visible = False
        MdiHost.popup1099Ltc.Enabled = False
        MdiHost.popup1099Ltc.Visible = False
        MdiHost.popup1099Misc.Enabled = False
        MdiHost.popup1099Misc.Visible = False
        MdiHost.popup1099Oid.Enabled = False
        MdiHost.popup1099Oid.Visible = False
        MdiHost.popup1099Patr.Enabled = False
        MdiHost.popup1099Patr.Visible = False
        MdiHost.popup1099Q.Enabled = False
        MdiHost.popup1099Q.Visible = False
        MdiHost.popup1099R.Enabled = False
        MdiHost.popup1099R.Visible = False
        MdiHost.popup1099S.Enabled = False
        MdiHost.popup1099S.Visible = False
        MdiHost.popup1099Sa.Enabled = False
        MdiHost.popup1099Sa.Visible = False
        MdiHost.popupW2g.Enabled = False
        MdiHost.popupW2g.Visible = False
        MdiHost.popup3921.Enabled = False
        MdiHost.popup3921.Visible = False
        MdiHost.popup3922.Enabled = False
        MdiHost.popup3922.Visible = False
        MdiHost.popup5498.Enabled = False
        MdiHost.popup5498.Visible = False
        MdiHost.popup5498Esa.Enabled = False
        MdiHost.popup5498Esa.Visible = False
        MdiHost.popup5498Sa.Enabled = False
        MdiHost.popup5498Sa.Visible = False
        MdiHost.popupW2.Enabled = False
        MdiHost.popupW2.Visible = False
        MdiHost.popupW2c.Enabled = False
        MdiHost.popupW2c.Visible = False

        ' The popup group headers and all six separators are hidden so the popup menu shows only
        ' the ACA entries.
        MdiHost.ToolStripMenuItemNonEmp.Visible = False
        MdiHost.ToolStripMenuItemEmp.Visible = False
        MdiHost.ToolStripSeparator1.Visible = False
        MdiHost.ToolStripSeparator2.Visible = False
        MdiHost.ToolStripSeparator3.Visible = False
        MdiHost.ToolStripSeparator4.Visible = False
        MdiHost.ToolStripSeparator5.Visible = False
        MdiHost.ToolStripSeparator6.Visible = False
        MdiHost.Icon = My.Resources.Resources.ACA_App
        MdiHost.BackgroundImage = My.Resources.Resources.ACA_Background

        ' These five e-file settings are always overwritten by the IsUsed and PartnerWebsite
        ' blocks further down, so the query result decides the final state unless the lookup
        ' throws first.
        MdiHost.mnuEfileAccount.Enabled = False
        MdiHost.mnuElectronicFiling.Enabled = False
        MdiHost.mnuEfileProgress.Enabled = False
        MdiHost.mnuEfileSite.Enabled = False
        MdiHost.mnuEfileSettings.Enabled = False
        MdiHost.mnuBenefit.Enabled = True
        ' In ToolStripMenuItem text a single ampersand marks a mnemonic key, so "&&" is needed to
        ' show a literal "&" in "Companies & Employees".
        MdiHost.mnuData.Text = "Companies && Employees"
        MdiHost.mnuManageFilersAndRecipients.Text = "Manage Companies && Employees"
        MdiHost.mnuPayerRecipients.Text = "Company/Employee Report"
        MdiHost.mnuTaxForm.Text = "Forms"
        MdiHost.mnuTaxPrint.Text = "Print ACA Forms"
        ' The totals item is only hidden, not disabled, unlike the form items above.
        MdiHost.mnuTotals.Visible = False
        MdiHost.mnuImportLastYear.Text = "Import Prior Year Company && Employee Data"

        ' The text matches MenuLsl except for the last sentence, which says the forms can be
        ' e-filed through the software in this variant.
        Dim toolTip1095B As String = "Use Form 1095-B to report certain information to the IRS and to taxpayers " & vbNewLine
        toolTip1095B &= "about individuals who are covered by minimum essential coverage and " & vbNewLine
        toolTip1095B &= "therefore are not liable for the individual shared responsibility payment."
        toolTip1095B &= vbNewLine & vbNewLine & "This form can be e-filed through the software." & vbNewLine
        Dim toolTip1095C As String = "Employers with 50 or more full-time employees " & vbNewLine
        toolTip1095C &= "(including full-time equivalent employees) use Form 1095-C to report " & vbNewLine
        toolTip1095C &= "the information required under sections 6055 and 6056 about offers of " & vbNewLine
        toolTip1095C &= "health coverage and enrollment in health coverage for their employees. " & vbNewLine
        toolTip1095C &= "Form 1095-C is used to report information about each employee. " & vbNewLine
        toolTip1095C &= "Form 1095-C is also used in determining the eligibility of employees for the premium tax credit. " & vbNewLine
        toolTip1095C &= "Employers that offer employer-sponsored self-insured coverage also use Form 1095-C to report " & vbNewLine
        toolTip1095C &= "information to the IRS and to employees about individuals who have minimum essential coverage " & vbNewLine
        toolTip1095C &= "liable for the individual under the employer plan and therefore are not " & vbNewLine
        toolTip1095C &= "shared responsibility payment for the months that they are covered under the plan."
        toolTip1095C &= vbNewLine & vbNewLine & "This form can be e-filed through the software." & vbNewLine
        ' Both the main-menu and popup copies of 1095-B and 1095-C get the same text, as in
        ' MenuLsl.
        MdiHost.mnu1095B.ToolTipText = toolTip1095B

        MdiHost.mnu1095C.ToolTipText = toolTip1095C

        MdiHost.popup1095B.ToolTipText = toolTip1095B

        MdiHost.popup1095C.ToolTipText = toolTip1095C

        ' This runs after the labels and tooltips are set. If the connection string or the query
        ' fails, those changes stay in place while the e-file items keep the disabled state set
        ' above.
        Dim myConstDataModule As String = ConfigurationManager.ConnectionStrings("TaxSoftwareConnection").ToString
        Dim MyLocalDs As DataSet
        MyLocalDs = DbUtils.ExecuteSqLiteDataset(myConstDataModule, QueryBuilder.GetPreparer)

        ' Same rule as the other variants: only an exact "True" in the first row enables
        ' ElectronicFiling and disables the account item.
        If (MyLocalDs.Tables(0).Rows(0).Item("IsUsed").ToString = "True") Then

            If (Not String.IsNullOrEmpty(MyLocalDs.Tables(0).Rows(0).Item("IsUsed").ToString())) Then

                MdiHost.mnuEfileAccount.Enabled = False
                MdiHost.mnuElectronicFiling.Enabled = True
                MdiHost.mnuEfileProgress.Enabled = True
                MdiHost.mnuEfileSite.Enabled = True
                MdiHost.mnuEfileSettings.Enabled = True

            Else
                MdiHost.mnuEfileAccount.Enabled = True
                MdiHost.mnuElectronicFiling.Enabled = False
                MdiHost.mnuEfileProgress.Enabled = False
                MdiHost.mnuEfileSite.Enabled = False
                MdiHost.mnuEfileSettings.Enabled = False
            End If

        Else
            MdiHost.mnuEfileAccount.Enabled = True
            MdiHost.mnuElectronicFiling.Enabled = False
            MdiHost.mnuEfileProgress.Enabled = False
            MdiHost.mnuEfileSite.Enabled = False
            MdiHost.mnuEfileSettings.Enabled = False
        End If
        ' PartnerWebsite has the final say on Progress, Site and Settings. An empty string or
        ' DBNull, which ToString turns into an empty string, disables all three.
        If (Not String.IsNullOrEmpty(MyLocalDs.Tables(0).Rows(0).Item("PartnerWebsite").ToString())) Then
            MdiHost.mnuEfileProgress.Enabled = True
            MdiHost.mnuEfileSite.Enabled = True
            MdiHost.mnuEfileSettings.Enabled = True
        Else
            MdiHost.mnuEfileProgress.Enabled = False
            MdiHost.mnuEfileSite.Enabled = False
            MdiHost.mnuEfileSettings.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Calling this method leaves MdiHost unchanged, with the designer's icon, background and menus
    ''' and no e-file query.
    ''' </summary>
    Public Sub MenuForGoldMaster()


    End Sub
End Class
