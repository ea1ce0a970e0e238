Imports LanraNix.TaxSoftware.Enums

Partial Class MdiHost

    ''' <summary>
    ''' Opens the data-entry window (DataList) for the form of the Tax Forms menu item clicked, or
    ''' of its twin in the mnuPopup1 context menu, as mnuManageFilersAndRecipients_Click opens its
    ''' window: after CloseForms, and only when no data-entry window is left open.
    ''' </summary>
    Private Sub TaxFormMenu_Click(sender As Object, e As EventArgs) Handles _
        mnu1098.Click, popup1098.Click, mnu1098E.Click, popup1098E.Click, mnu1098T.Click, popup1098T.Click,
        mnu1099A.Click, popup1099A.Click, mnu1099B.Click, popup1099B.Click, mnu1099C.Click, popup1099C.Click,
        mnu1099Cap.Click, popup1099Cap.Click, mnu1099Div.Click, popup1099Div.Click, mnu1099G.Click, popup1099G.Click,
        mnu1099Int.Click, popup1099Int.Click, mnu1099Ltc.Click, popup1099Ltc.Click, mnu1099misc.Click, popup1099Misc.Click,
        mnu1099Oid.Click, popup1099Oid.Click, mnu1099Patr.Click, popup1099Patr.Click, mnu1099Q.Click, popup1099Q.Click,
        mnu1099R.Click, popup1099R.Click, mnu1099S.Click, popup1099S.Click, mnu1099Sa.Click, popup1099Sa.Click,
        mnuW2g.Click, popupW2g.Click, mnu3921.Click, popup3921.Click, mnu3922.Click, popup3922.Click,
        mnu5498.Click, popup5498.Click, mnu5498Esa.Click, popup5498Esa.Click, mnu5498sa.Click, popup5498Sa.Click,
        mnuW2.Click, popupW2.Click, mnuW2c.Click, popupW2c.Click, mnu1095B.Click, popup1095B.Click,
        mnu1095C.Click, popup1095C.Click, mnu1094B.Click, popup1094B.Click, mnu1094C.Click, popup1094C.Click,
        mnu1096.Click, popup1096.Click, mnuW3.Click, popupW3.Click, mnuW3C.Click, popupW3c.Click

        CloseForms()
        If Me.MdiChildren.Any(Function(child) child.Name.ToLower().Contains("datalist")) Then Exit Sub
        Dim dataListForm As New DataList(CurrMdiHostVm, TaxFormOf(sender)) With {.MdiParent = Me}
        dataListForm.Show()
    End Sub

    ''' <summary>The form type of a Tax Forms menu item: its name (mnu1099Int, popup1099Int) after the prefix.</summary>
    Private Shared Function TaxFormOf(ByVal item As Object) As IrsFormType
        Dim name = CType(item, ToolStripItem).Name
        name = name.Substring(If(name.StartsWith("popup"), 5, 3))
        Return CType([Enum].Parse(GetType(IrsFormType), "_" & name, True), IrsFormType)
    End Function
End Class
