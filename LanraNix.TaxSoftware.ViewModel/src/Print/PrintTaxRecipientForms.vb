''' <summary>
''' The print view models of the 1098, 1099, 3921, 3922, 5498 and W-2G forms. Each reads
''' its form table, prints 2 or 3 forms a sheet (PrintTaxBase) and keeps the names the print screen
''' calls.
''' </summary>

Partial Public Class PrintTax1098
    Inherits PrintTaxBase
    Public Sub New(ByVal host As MdiHostVm)
        ' Gives the base the form name, the table name and a count of 2. Nine classes here pass 2
        ' (1098, 1099-B, 1099-DIV, 1099-INT, 1099-MISC, 1099-OID, 1099-R, W-2G and 5498), and the
        ' other fifteen pass 3.
        MyBase.New(host, "1098", "IrsFormData1098", 2)
    End Sub
    ''' <summary>
    ''' Every public method in these classes only renames a base call and forwards its arguments in
    ''' the same order. The form-specific names are what a caller binds to, so renaming one breaks
    ''' that caller.
    ''' </summary>
    Public Sub Prepare1098(ByVal comp As String, ByVal recip As String, ByVal trans As String)
        Prepare(comp, recip, trans)
    End Sub
    ''' <summary>
    ''' Takes the same company, recipient and trans arguments as Prepare1098 and differs only in
    ''' calling Combine instead of Prepare.
    ''' </summary>
    Public Sub Combined1098(ByVal comp As String, ByVal recip As String, ByVal trans As String)
        Combine(comp, recip, trans)
    End Sub
    ''' <summary>
    ''' The three offsets arrive as strings and reach PrintBatch unconverted. Their order (up-down,
    ''' left-right, second form) matches the line, column and form2 fields of a saved alignment in
    ''' PrintTaxForms.
    ''' </summary>
    Public Sub Print1098(ByVal output As String, ByVal copy As String, ByVal twipUpDown As String, ByVal twipLeftRight As String,
                        ByVal twip2ndForm As String, ByVal paper As String)
        PrintBatch(output, copy, twipUpDown, twipLeftRight, twip2ndForm, paper)
    End Sub
    ''' <summary>
    ''' Only output and copy are passed, so no offsets and no paper choice reach the instructions
    ''' print.
    ''' </summary>
    Public Sub Print1098Instructions(ByVal output As String, ByVal copy As String)
        PrintInstructions(output, copy)
    End Sub
    ''' <summary>
    ''' This method and SetNotPrinted1098 call the same base method and differ only in the True or
    ''' False they pass.
    ''' </summary>
    Public Sub SetPrinted1098(ByVal recip As String, ByVal trans As String)
        SetPrinted(recip, trans, True)
    End Sub
    Public Sub SetNotPrinted1098(ByVal recip As String, ByVal trans As String)
        SetPrinted(recip, trans, False)
    End Sub
End Class

Partial Public Class PrintTax1098E
    Inherits PrintTaxBase
    Public Sub New(ByVal host As MdiHostVm)
        ' Passes 3 where the 1098 class passes 2. The table name drops the hyphen of the form name
        ' "1098-E".
        MyBase.New(host, "1098-E", "IrsFormData1098E", 3)
    End Sub
    Public Sub Prepare1098E(ByVal comp As String, ByVal recip As String, ByVal trans As String)
        ' comp, recip and trans go to Prepare untouched. No check for empty or Nothing is made
        ' here, so any such rule lives in the base.
        Prepare(comp, recip, trans)
    End Sub
    Public Sub Combined1098E(ByVal comp As String, ByVal recip As String, ByVal trans As String)
        Combine(comp, recip, trans)
    End Sub
    Public Sub Print1098E(ByVal output As String, ByVal copy As String, ByVal twipUpDown As String, ByVal twipLeftRight As String,
                        ByVal twip2ndForm As String, ByVal paper As String)
        ' paper is last here and last in the PrintBatch call, the same position in every class in
        ' this file.
        PrintBatch(output, copy, twipUpDown, twipLeftRight, twip2ndForm, paper)
    End Sub
    Public Sub Print1098EInstructions(ByVal output As String, ByVal copy As String)
        PrintInstructions(output, copy)
    End Sub
    Public Sub SetPrinted1098E(ByVal recip As String, ByVal trans As String)
        ' Passes True. SetNotPrinted1098E below is the only method in this class that passes
        ' False.
        SetPrinted(recip, trans, True)
    End Sub
    Public Sub SetNotPrinted1098E(ByVal recip As String, ByVal trans As String)
        SetPrinted(recip, trans, False)
    End Sub
End Class

Partial Public Class PrintTax1098T
    Inherits PrintTaxBase
    Public Sub New(ByVal host As MdiHostVm)
        ' Form "1098-T", table IrsFormData1098T, count 3. The shape matches 1098-E with only the
        ' letter changed.
        MyBase.New(host, "1098-T", "IrsFormData1098T", 3)
    End Sub
    Public Sub Prepare1098T(ByVal comp As String, ByVal recip As String, ByVal trans As String)
        Prepare(comp, recip, trans)
    End Sub
    Public Sub Combined1098T(ByVal comp As String, ByVal recip As String, ByVal trans As String)
        ' Forwarded to Combine with no reordering or conversion.
        Combine(comp, recip, trans)
    End Sub
    Public Sub Print1098T(ByVal output As String, ByVal copy As String, ByVal twipUpDown As String, ByVal twipLeftRight As String,
                        ByVal twip2ndForm As String, ByVal paper As String)
        PrintBatch(output, copy, twipUpDown, twipLeftRight, twip2ndForm, paper)
    End Sub
    Public Sub Print1098TInstructions(ByVal output As String, ByVal copy As String)
        ' Takes two arguments, unlike Print1098T above, which takes six. No alignment reaches this
        ' call.
        PrintInstructions(output, copy)
    End Sub
    Public Sub SetPrinted1098T(ByVal recip As String, ByVal trans As String)
        SetPrinted(recip, trans, True)
    End Sub
    Public Sub SetNotPrinted1098T(ByVal recip As String, ByVal trans As String)
        ' Passes False for the given recipient and trans, the reverse of SetPrinted1098T.
        SetPrinted(recip, trans, False)
    End Sub
End Class

Partial Public Class PrintTax1099A
    Inherits PrintTaxBase
    Public Sub New(ByVal host As MdiHostVm)
        ' Form "1099-A", table IrsFormData1099A, count 3.
        MyBase.New(host, "1099-A", "IrsFormData1099A", 3)
    End Sub
    Public Sub Prepare1099A(ByVal comp As String, ByVal recip As String, ByVal trans As String)
        ' Keeps the full "1099" prefix, as do its printed-flag methods. Every 1099 class here that
        ' passes 3 does the same.
        Prepare(comp, recip, trans)
    End Sub
    Public Sub Combined1099A(ByVal comp As String, ByVal recip As String, ByVal trans As String)
        Combine(comp, recip, trans)
    End Sub
    Public Sub Print1099A(ByVal output As String, ByVal copy As String, ByVal twipUpDown As String, ByVal twipLeftRight As String,
                        ByVal twip2ndForm As String, ByVal paper As String)
        ' All six strings go through as received, so an offset such as "120" is still text at this
        ' level.
        PrintBatch(output, copy, twipUpDown, twipLeftRight, twip2ndForm, paper)
    End Sub
    Public Sub Print1099AInstructions(ByVal output As String, ByVal copy As String)
        PrintInstructions(output, copy)
    End Sub
    Public Sub SetPrinted1099A(ByVal recip As String, ByVal trans As String)
        SetPrinted(recip, trans, True)
    End Sub
    Public Sub SetNotPrinted1099A(ByVal recip As String, ByVal trans As String)
        ' Forwards False through the same base method that SetPrinted1099A uses with True.
        SetPrinted(recip, trans, False)
    End Sub
End Class

Partial Public Class PrintTax1099B
    Inherits PrintTaxBase
    Public Sub New(ByVal host As MdiHostVm)
        ' Form "1099-B", table IrsFormData1099B, count 2. This puts it with the 1099-DIV, -INT,
        ' -MISC, -OID and -R classes.
        MyBase.New(host, "1099-B", "IrsFormData1099B", 2)
    End Sub
    Public Sub Prepare1099B(ByVal comp As String, ByVal recip As String, ByVal trans As String)
        Prepare(comp, recip, trans)
    End Sub
    Public Sub Combined1099B(ByVal comp As String, ByVal recip As String, ByVal trans As String)
        ' Same three arguments as Prepare1099B; only the base method differs.
        Combine(comp, recip, trans)
    End Sub
    Public Sub Print1099B(ByVal output As String, ByVal copy As String, ByVal twipUpDown As String, ByVal twipLeftRight As String,
                        ByVal twip2ndForm As String, ByVal paper As String)
        ' Print1099B keeps the long "1099" prefix even though the printed-flag pair below uses the
        ' short one.
        PrintBatch(output, copy, twipUpDown, twipLeftRight, twip2ndForm, paper)
    End Sub
    Public Sub Print1099BInstructions(ByVal output As String, ByVal copy As String)
        PrintInstructions(output, copy)
    End Sub
    Public Sub SetPrinted99B(ByVal recip As String, ByVal trans As String)
        ' Named SetPrinted99B, not SetPrinted1099B. Every 1099 class here that passes 2 uses the
        ' "99" prefix for its printed-flag pair, and every one that passes 3 uses "1099".
        SetPrinted(recip, trans, True)
    End Sub
    Public Sub SetNotPrinted99B(ByVal recip As String, ByVal trans As String)
        ' The False counterpart of SetPrinted99B. Callers must use this shortened name.
        SetPrinted(recip, trans, False)
    End Sub
End Class

Partial Public Class PrintTax1099C
    Inherits PrintTaxBase
    Public Sub New(ByVal host As MdiHostVm)
        ' Form "1099-C", table IrsFormData1099C, count 3.
        MyBase.New(host, "1099-C", "IrsFormData1099C", 3)
    End Sub
    Public Sub Prepare1099C(ByVal comp As String, ByVal recip As String, ByVal trans As String)
        Prepare(comp, recip, trans)
    End Sub
    Public Sub Combined1099C(ByVal comp As String, ByVal recip As String, ByVal trans As String)
        Combine(comp, recip, trans)
    End Sub
    Public Sub Print1099C(ByVal output As String, ByVal copy As String, ByVal twipUpDown As String, ByVal twipLeftRight As String,
                        ByVal twip2ndForm As String, ByVal paper As String)
        ' The offsets and paper follow output and copy unchanged into PrintBatch.
        PrintBatch(output, copy, twipUpDown, twipLeftRight, twip2ndForm, paper)
    End Sub
    Public Sub Print1099CInstructions(ByVal output As String, ByVal copy As String)
        ' Takes output and copy only.
        PrintInstructions(output, copy)
    End Sub
    Public Sub SetPrinted1099C(ByVal recip As String, ByVal trans As String)
        ' Full "1099" prefix, matching the other classes that pass 3.
        SetPrinted(recip, trans, True)
    End Sub
    Public Sub SetNotPrinted1099C(ByVal recip As String, ByVal trans As String)
        SetPrinted(recip, trans, False)
    End Sub
End Class

Partial Public Class PrintTax1099Cap
    Inherits PrintTaxBase
    Public Sub New(ByVal host As MdiHostVm)
        ' The form name is all capitals, "1099-CAP", while the table and member names use "Cap".
        ' Each string goes to the base exactly as written.
        MyBase.New(host, "1099-CAP", "IrsFormData1099Cap", 3)
    End Sub
    Public Sub Prepare1099Cap(ByVal comp As String, ByVal recip As String, ByVal trans As String)
        ' The arguments pass straight to Prepare.
        Prepare(comp, recip, trans)
    End Sub
    Public Sub Combined1099Cap(ByVal comp As String, ByVal recip As String, ByVal trans As String)
        Combine(comp, recip, trans)
    End Sub
    Public Sub Print1099Cap(ByVal output As String, ByVal copy As String, ByVal twipUpDown As String, ByVal twipLeftRight As String,
                        ByVal twip2ndForm As String, ByVal paper As String)
        ' Six strings in, the same six out, in order.
        PrintBatch(output, copy, twipUpDown, twipLeftRight, twip2ndForm, paper)
    End Sub
    Public Sub Print1099CapInstructions(ByVal output As String, ByVal copy As String)
        PrintInstructions(output, copy)
    End Sub
    Public Sub SetPrinted1099Cap(ByVal recip As String, ByVal trans As String)
        SetPrinted(recip, trans, True)
    End Sub
    Public Sub SetNotPrinted1099Cap(ByVal recip As String, ByVal trans As String)
        ' Passes False; otherwise identical to SetPrinted1099Cap.
        SetPrinted(recip, trans, False)
    End Sub
End Class

Partial Public Class PrintTax1099Div
    Inherits PrintTaxBase
    Public Sub New(ByVal host As MdiHostVm)
        ' Form "1099-DIV", table IrsFormData1099Div, count 2.
        MyBase.New(host, "1099-DIV", "IrsFormData1099Div", 2)
    End Sub
    Public Sub Prepare1099Div(ByVal comp As String, ByVal recip As String, ByVal trans As String)
        Prepare(comp, recip, trans)
    End Sub
    Public Sub Combined1099Div(ByVal comp As String, ByVal recip As String, ByVal trans As String)
        ' Combine gets the same three keys that Prepare1099Div would pass.
        Combine(comp, recip, trans)
    End Sub
    Public Sub Print1099Div(ByVal output As String, ByVal copy As String, ByVal twipUpDown As String, ByVal twipLeftRight As String,
                        ByVal twip2ndForm As String, ByVal paper As String)
        ' No value is parsed or checked before PrintBatch.
        PrintBatch(output, copy, twipUpDown, twipLeftRight, twip2ndForm, paper)
    End Sub
    Public Sub Print1099DivInstructions(ByVal output As String, ByVal copy As String)
        PrintInstructions(output, copy)
    End Sub
    Public Sub SetPrinted99Div(ByVal recip As String, ByVal trans As String)
        ' Uses the short "99" prefix, like SetPrinted99Int and SetPrinted99Misc.
        SetPrinted(recip, trans, True)
    End Sub
    Public Sub SetNotPrinted99Div(ByVal recip As String, ByVal trans As String)
        ' The False side of SetPrinted99Div.
        SetPrinted(recip, trans, False)
    End Sub
End Class

Partial Public Class PrintTax1099G
    Inherits PrintTaxBase
    Public Sub New(ByVal host As MdiHostVm)
        ' Form "1099-G", table IrsFormData1099G, count 3.
        MyBase.New(host, "1099-G", "IrsFormData1099G", 3)
    End Sub
    Public Sub Prepare1099G(ByVal comp As String, ByVal recip As String, ByVal trans As String)
        Prepare(comp, recip, trans)
    End Sub
    Public Sub Combined1099G(ByVal comp As String, ByVal recip As String, ByVal trans As String)
        ' Combine receives the three keys unchanged.
        Combine(comp, recip, trans)
    End Sub
    Public Sub Print1099G(ByVal output As String, ByVal copy As String, ByVal twipUpDown As String, ByVal twipLeftRight As String,
                        ByVal twip2ndForm As String, ByVal paper As String)
        ' Same pass-through to PrintBatch as the other classes.
        PrintBatch(output, copy, twipUpDown, twipLeftRight, twip2ndForm, paper)
    End Sub
    Public Sub Print1099GInstructions(ByVal output As String, ByVal copy As String)
        PrintInstructions(output, copy)
    End Sub
    Public Sub SetPrinted1099G(ByVal recip As String, ByVal trans As String)
        SetPrinted(recip, trans, True)
    End Sub
    Public Sub SetNotPrinted1099G(ByVal recip As String, ByVal trans As String)
        ' Passes False; the full prefix matches the other classes that pass 3.
        SetPrinted(recip, trans, False)
    End Sub
End Class

Partial Public Class PrintTax1099Int
    Inherits PrintTaxBase
    Public Sub New(ByVal host As MdiHostVm)
        ' Form "1099-INT", table IrsFormData1099Int, count 2. Alignment lookups in PrintTaxForms
        ' ignore case, so "1099-INT" and "1099-Int" would find the same entry.
        MyBase.New(host, "1099-INT", "IrsFormData1099Int", 2)
    End Sub
    Public Sub Prepare1099Int(ByVal comp As String, ByVal recip As String, ByVal trans As String)
        Prepare(comp, recip, trans)
    End Sub
    Public Sub Combined1099Int(ByVal comp As String, ByVal recip As String, ByVal trans As String)
        ' Forwards to Combine.
        Combine(comp, recip, trans)
    End Sub
    Public Sub Print1099Int(ByVal output As String, ByVal copy As String, ByVal twipUpDown As String, ByVal twipLeftRight As String,
                        ByVal twip2ndForm As String, ByVal paper As String)
        PrintBatch(output, copy, twipUpDown, twipLeftRight, twip2ndForm, paper)
    End Sub
    Public Sub Print1099IntInstructions(ByVal output As String, ByVal copy As String)
        ' Takes output and copy only.
        PrintInstructions(output, copy)
    End Sub
    Public Sub SetPrinted99Int(ByVal recip As String, ByVal trans As String)
        ' Short "99" prefix; no method named SetPrinted1099Int exists in this class.
        SetPrinted(recip, trans, True)
    End Sub
    Public Sub SetNotPrinted99Int(ByVal recip As String, ByVal trans As String)
        ' Passes False with the same recipient and trans.
        SetPrinted(recip, trans, False)
    End Sub
End Class

Partial Public Class PrintTax1099Ltc
    Inherits PrintTaxBase
    Public Sub New(ByVal host As MdiHostVm)
        ' Form "1099-LTC", table IrsFormData1099Ltc, count 3.
        MyBase.New(host, "1099-LTC", "IrsFormData1099Ltc", 3)
    End Sub
    Public Sub Prepare1099Ltc(ByVal comp As String, ByVal recip As String, ByVal trans As String)
        ' The arguments go to Prepare unchanged.
        Prepare(comp, recip, trans)
    End Sub
    Public Sub Combined1099Ltc(ByVal comp As String, ByVal recip As String, ByVal trans As String)
        Combine(comp, recip, trans)
    End Sub
    Public Sub Print1099Ltc(ByVal output As String, ByVal copy As String, ByVal twipUpDown As String, ByVal twipLeftRight As String,
                        ByVal twip2ndForm As String, ByVal paper As String)
        ' All six strings are forwarded unchanged.
        PrintBatch(output, copy, twipUpDown, twipLeftRight, twip2ndForm, paper)
    End Sub
    Public Sub Print1099LtcInstructions(ByVal output As String, ByVal copy As String)
        PrintInstructions(output, copy)
    End Sub
    Public Sub SetPrinted1099Ltc(ByVal recip As String, ByVal trans As String)
        ' Full "1099" prefix because this class passes 3.
        SetPrinted(recip, trans, True)
    End Sub
    Public Sub SetNotPrinted1099Ltc(ByVal recip As String, ByVal trans As String)
        SetPrinted(recip, trans, False)
    End Sub
End Class

Partial Public Class PrintTax1099Misc
    Inherits PrintTaxBase
    Public Sub New(ByVal host As MdiHostVm)
        ' Form "1099-MISC", table IrsFormData1099Misc, count 2.
        MyBase.New(host, "1099-MISC", "IrsFormData1099Misc", 2)
    End Sub
    Public Sub Prepare1099Misc(ByVal comp As String, ByVal recip As String, ByVal trans As String)
        Prepare(comp, recip, trans)
    End Sub
    Public Sub Combined1099Misc(ByVal comp As String, ByVal recip As String, ByVal trans As String)
        ' Forwards to Combine.
        Combine(comp, recip, trans)
    End Sub
    Public Sub Print1099Misc(ByVal output As String, ByVal copy As String, ByVal twipUpDown As String, ByVal twipLeftRight As String,
                        ByVal twip2ndForm As String, ByVal paper As String)
        ' The offsets stay strings here, as in every class in this file.
        PrintBatch(output, copy, twipUpDown, twipLeftRight, twip2ndForm, paper)
    End Sub
    Public Sub Print1099MiscInstructions(ByVal output As String, ByVal copy As String)
        PrintInstructions(output, copy)
    End Sub
    Public Sub SetPrinted99Misc(ByVal recip As String, ByVal trans As String)
        ' Short "99" prefix, the rule for 1099 classes that pass 2.
        SetPrinted(recip, trans, True)
    End Sub
    Public Sub SetNotPrinted99Misc(ByVal recip As String, ByVal trans As String)
        ' Passes False.
        SetPrinted(recip, trans, False)
    End Sub
End Class

Partial Public Class PrintTax1099Oid
    Inherits PrintTaxBase
    Public Sub New(ByVal host As MdiHostVm)
        ' Form "1099-OID", table IrsFormData1099Oid, count 2.
        MyBase.New(host, "1099-OID", "IrsFormData1099Oid", 2)
    End Sub
    Public Sub Prepare1099Oid(ByVal comp As String, ByVal recip As String, ByVal trans As String)
        Prepare(comp, recip, trans)
    End Sub
    Public Sub Combined1099Oid(ByVal comp As String, ByVal recip As String, ByVal trans As String)
        ' Forwards to Combine.
        Combine(comp, recip, trans)
    End Sub
    Public Sub Print1099Oid(ByVal output As String, ByVal copy As String, ByVal twipUpDown As String, ByVal twipLeftRight As String,
                        ByVal twip2ndForm As String, ByVal paper As String)
        PrintBatch(output, copy, twipUpDown, twipLeftRight, twip2ndForm, paper)
    End Sub
    Public Sub Print1099OidInstructions(ByVal output As String, ByVal copy As String)
        PrintInstructions(output, copy)
    End Sub
    Public Sub SetPrinted99Oid(ByVal recip As String, ByVal trans As String)
        ' Short "99" prefix.
        SetPrinted(recip, trans, True)
    End Sub
    Public Sub SetNotPrinted99Oid(ByVal recip As String, ByVal trans As String)
        ' The False counterpart of SetPrinted99Oid.
        SetPrinted(recip, trans, False)
    End Sub
End Class

Partial Public Class PrintTax1099Patr
    Inherits PrintTaxBase
    Public Sub New(ByVal host As MdiHostVm)
        ' Form "1099-PATR", table IrsFormData1099Patr, count 3.
        MyBase.New(host, "1099-PATR", "IrsFormData1099Patr", 3)
    End Sub
    Public Sub Prepare1099Patr(ByVal comp As String, ByVal recip As String, ByVal trans As String)
        Prepare(comp, recip, trans)
    End Sub
    Public Sub Combined1099Patr(ByVal comp As String, ByVal recip As String, ByVal trans As String)
        ' Forwards to Combine.
        Combine(comp, recip, trans)
    End Sub
    Public Sub Print1099Patr(ByVal output As String, ByVal copy As String, ByVal twipUpDown As String, ByVal twipLeftRight As String,
                        ByVal twip2ndForm As String, ByVal paper As String)
        PrintBatch(output, copy, twipUpDown, twipLeftRight, twip2ndForm, paper)
    End Sub
    Public Sub Print1099PatrInstructions(ByVal output As String, ByVal copy As String)
        PrintInstructions(output, copy)
    End Sub
    Public Sub SetPrinted1099Patr(ByVal recip As String, ByVal trans As String)
        ' Full "1099" prefix.
        SetPrinted(recip, trans, True)
    End Sub
    Public Sub SetNotPrinted1099Patr(ByVal recip As String, ByVal trans As String)
        ' Passes False.
        SetPrinted(recip, trans, False)
    End Sub
End Class

Partial Public Class PrintTax1099Q
    Inherits PrintTaxBase
    Public Sub New(ByVal host As MdiHostVm)
        ' Form "1099-Q", table IrsFormData1099Q, count 3.
        MyBase.New(host, "1099-Q", "IrsFormData1099Q", 3)
    End Sub
    Public Sub Prepare1099Q(ByVal comp As String, ByVal recip As String, ByVal trans As String)
        Prepare(comp, recip, trans)
    End Sub
    Public Sub Combined1099Q(ByVal comp As String, ByVal recip As String, ByVal trans As String)
        ' Forwards to Combine.
        Combine(comp, recip, trans)
    End Sub
    Public Sub Print1099Q(ByVal output As String, ByVal copy As String, ByVal twipUpDown As String, ByVal twipLeftRight As String,
                        ByVal twip2ndForm As String, ByVal paper As String)
        PrintBatch(output, copy, twipUpDown, twipLeftRight, twip2ndForm, paper)
    End Sub
    Public Sub Print1099QInstructions(ByVal output As String, ByVal copy As String)
        PrintInstructions(output, copy)
    End Sub
    Public Sub SetPrinted1099Q(ByVal recip As String, ByVal trans As String)
        ' Full "1099" prefix.
        SetPrinted(recip, trans, True)
    End Sub
    Public Sub SetNotPrinted1099Q(ByVal recip As String, ByVal trans As String)
        ' Passes False.
        SetPrinted(recip, trans, False)
    End Sub
End Class

Partial Public Class PrintTax1099R
    Inherits PrintTaxBase
    Public Sub New(ByVal host As MdiHostVm)
        ' Form "1099-R", table IrsFormData1099R, count 2.
        MyBase.New(host, "1099-R", "IrsFormData1099R", 2)
    End Sub
    Public Sub Prepare1099R(ByVal comp As String, ByVal recip As String, ByVal trans As String)
        Prepare(comp, recip, trans)
    End Sub
    Public Sub Combined1099R(ByVal comp As String, ByVal recip As String, ByVal trans As String)
        ' Forwards to Combine.
        Combine(comp, recip, trans)
    End Sub
    Public Sub Print1099R(ByVal output As String, ByVal copy As String, ByVal twipUpDown As String, ByVal twipLeftRight As String,
                        ByVal twip2ndForm As String, ByVal paper As String)
        PrintBatch(output, copy, twipUpDown, twipLeftRight, twip2ndForm, paper)
    End Sub
    Public Sub Print1099RInstructions(ByVal output As String, ByVal copy As String)
        PrintInstructions(output, copy)
    End Sub
    Public Sub SetPrinted99R(ByVal recip As String, ByVal trans As String)
        ' Short "99" prefix, like the other 1099 classes that pass 2.
        SetPrinted(recip, trans, True)
    End Sub
    Public Sub SetNotPrinted99R(ByVal recip As String, ByVal trans As String)
        ' Passes False.
        SetPrinted(recip, trans, False)
    End Sub
End Class

Partial Public Class PrintTax1099S
    Inherits PrintTaxBase
    Public Sub New(ByVal host As MdiHostVm)
        ' Form "1099-S", table IrsFormData1099S, count 3.
        MyBase.New(host, "1099-S", "IrsFormData1099S", 3)
    End Sub
    Public Sub Prepare1099S(ByVal comp As String, ByVal recip As String, ByVal trans As String)
        Prepare(comp, recip, trans)
    End Sub
    Public Sub Combined1099S(ByVal comp As String, ByVal recip As String, ByVal trans As String)
        ' Forwards to Combine.
        Combine(comp, recip, trans)
    End Sub
    Public Sub Print1099S(ByVal output As String, ByVal copy As String, ByVal twipUpDown As String, ByVal twipLeftRight As String,
                        ByVal twip2ndForm As String, ByVal paper As String)
        PrintBatch(output, copy, twipUpDown, twipLeftRight, twip2ndForm, paper)
    End Sub
    Public Sub Print1099SInstructions(ByVal output As String, ByVal copy As String)
        PrintInstructions(output, copy)
    End Sub
    Public Sub SetPrinted1099S(ByVal recip As String, ByVal trans As String)
        ' Full "1099" prefix.
        SetPrinted(recip, trans, True)
    End Sub
    Public Sub SetNotPrinted1099S(ByVal recip As String, ByVal trans As String)
        ' Passes False.
        SetPrinted(recip, trans, False)
    End Sub
End Class

Partial Public Class PrintTax1099Sa
    Inherits PrintTaxBase
    Public Sub New(ByVal host As MdiHostVm)
        ' Form "1099-SA", table IrsFormData1099Sa, count 3. Do not confuse it with 5498-SA below,
        ' which has a different form name and table but the same count.
        MyBase.New(host, "1099-SA", "IrsFormData1099Sa", 3)
    End Sub
    Public Sub Prepare1099Sa(ByVal comp As String, ByVal recip As String, ByVal trans As String)
        Prepare(comp, recip, trans)
    End Sub
    Public Sub Combined1099Sa(ByVal comp As String, ByVal recip As String, ByVal trans As String)
        ' Forwards to Combine.
        Combine(comp, recip, trans)
    End Sub
    Public Sub Print1099Sa(ByVal output As String, ByVal copy As String, ByVal twipUpDown As String, ByVal twipLeftRight As String,
                        ByVal twip2ndForm As String, ByVal paper As String)
        PrintBatch(output, copy, twipUpDown, twipLeftRight, twip2ndForm, paper)
    End Sub
    Public Sub Print1099SaInstructions(ByVal output As String, ByVal copy As String)
        PrintInstructions(output, copy)
    End Sub
    Public Sub SetPrinted1099Sa(ByVal recip As String, ByVal trans As String)
        ' Full "1099" prefix.
        SetPrinted(recip, trans, True)
    End Sub
    Public Sub SetNotPrinted1099Sa(ByVal recip As String, ByVal trans As String)
        ' Passes False.
        SetPrinted(recip, trans, False)
    End Sub
End Class

Partial Public Class PrintTaxW2G
    Inherits PrintTaxBase
    Public Sub New(ByVal host As MdiHostVm)
        ' Form "W-2G", table IrsFormDataW2G, count 2. The member names drop the hyphen, as in
        ' PrintW2G.
        MyBase.New(host, "W-2G", "IrsFormDataW2G", 2)
    End Sub
    Public Sub PrepareW2G(ByVal comp As String, ByVal recip As String, ByVal trans As String)
        Prepare(comp, recip, trans)
    End Sub
    Public Sub CombinedW2G(ByVal comp As String, ByVal recip As String, ByVal trans As String)
        ' Forwards to Combine.
        Combine(comp, recip, trans)
    End Sub
    Public Sub PrintW2G(ByVal output As String, ByVal copy As String, ByVal twipUpDown As String, ByVal twipLeftRight As String,
                        ByVal twip2ndForm As String, ByVal paper As String)
        PrintBatch(output, copy, twipUpDown, twipLeftRight, twip2ndForm, paper)
    End Sub
    Public Sub PrintW2GInstructions(ByVal output As String, ByVal copy As String)
        PrintInstructions(output, copy)
    End Sub
    Public Sub SetPrintedW2G(ByVal recip As String, ByVal trans As String)
        ' Carries no number prefix, since this form name has none.
        SetPrinted(recip, trans, True)
    End Sub
    Public Sub SetNotPrintedW2G(ByVal recip As String, ByVal trans As String)
        ' Passes False.
        SetPrinted(recip, trans, False)
    End Sub
End Class

Partial Public Class PrintTax3921
    Inherits PrintTaxBase
    Public Sub New(ByVal host As MdiHostVm)
        ' Form "3921", table IrsFormData3921, count 3.
        MyBase.New(host, "3921", "IrsFormData3921", 3)
    End Sub
    Public Sub Prepare3921(ByVal comp As String, ByVal recip As String, ByVal trans As String)
        Prepare(comp, recip, trans)
    End Sub
    Public Sub Combined3921(ByVal comp As String, ByVal recip As String, ByVal trans As String)
        ' Forwards to Combine.
        Combine(comp, recip, trans)
    End Sub
    Public Sub Print3921(ByVal output As String, ByVal copy As String, ByVal twipUpDown As String, ByVal twipLeftRight As String,
                        ByVal twip2ndForm As String, ByVal paper As String)
        PrintBatch(output, copy, twipUpDown, twipLeftRight, twip2ndForm, paper)
    End Sub
    Public Sub Print3921Instructions(ByVal output As String, ByVal copy As String)
        PrintInstructions(output, copy)
    End Sub
    Public Sub SetPrinted3921(ByVal recip As String, ByVal trans As String)
        ' Passes True to the base.
        SetPrinted(recip, trans, True)
    End Sub
    Public Sub SetNotPrinted3921(ByVal recip As String, ByVal trans As String)
        ' Passes False.
        SetPrinted(recip, trans, False)
    End Sub
End Class

Partial Public Class PrintTax3922
    Inherits PrintTaxBase
    Public Sub New(ByVal host As MdiHostVm)
        ' Matches the 3921 class except for the form name and table.
        MyBase.New(host, "3922", "IrsFormData3922", 3)
    End Sub
    Public Sub Prepare3922(ByVal comp As String, ByVal recip As String, ByVal trans As String)
        Prepare(comp, recip, trans)
    End Sub
    Public Sub Combined3922(ByVal comp As String, ByVal recip As String, ByVal trans As String)
        ' Forwards to Combine.
        Combine(comp, recip, trans)
    End Sub
    Public Sub Print3922(ByVal output As String, ByVal copy As String, ByVal twipUpDown As String, ByVal twipLeftRight As String,
                        ByVal twip2ndForm As String, ByVal paper As String)
        PrintBatch(output, copy, twipUpDown, twipLeftRight, twip2ndForm, paper)
    End Sub
    Public Sub Print3922Instructions(ByVal output As String, ByVal copy As String)
        PrintInstructions(output, copy)
    End Sub
    Public Sub SetPrinted3922(ByVal recip As String, ByVal trans As String)
        ' Passes True to the base.
        SetPrinted(recip, trans, True)
    End Sub
    Public Sub SetNotPrinted3922(ByVal recip As String, ByVal trans As String)
        ' Passes False.
        SetPrinted(recip, trans, False)
    End Sub
End Class

Partial Public Class PrintTax5498
    Inherits PrintTaxBase
    Public Sub New(ByVal host As MdiHostVm)
        ' Form "5498", table IrsFormData5498, count 2, unlike the 5498-ESA and 5498-SA classes,
        ' which pass 3.
        MyBase.New(host, "5498", "IrsFormData5498", 2)
    End Sub
    Public Sub Prepare5498(ByVal comp As String, ByVal recip As String, ByVal trans As String)
        Prepare(comp, recip, trans)
    End Sub
    Public Sub Combined5498(ByVal comp As String, ByVal recip As String, ByVal trans As String)
        ' Forwards to Combine.
        Combine(comp, recip, trans)
    End Sub
    Public Sub Print5498(ByVal output As String, ByVal copy As String, ByVal twipUpDown As String, ByVal twipLeftRight As String,
                        ByVal twip2ndForm As String, ByVal paper As String)
        PrintBatch(output, copy, twipUpDown, twipLeftRight, twip2ndForm, paper)
    End Sub
    Public Sub Print5498Instructions(ByVal output As String, ByVal copy As String)
        PrintInstructions(output, copy)
    End Sub
    Public Sub SetPrinted5498(ByVal recip As String, ByVal trans As String)
        ' Passes True to the base.
        SetPrinted(recip, trans, True)
    End Sub
    Public Sub SetNotPrinted5498(ByVal recip As String, ByVal trans As String)
        ' Passes False.
        SetPrinted(recip, trans, False)
    End Sub
End Class

Partial Public Class PrintTax5498Esa
    Inherits PrintTaxBase
    Public Sub New(ByVal host As MdiHostVm)
        ' Form "5498-ESA", table IrsFormData5498Esa, count 3.
        MyBase.New(host, "5498-ESA", "IrsFormData5498Esa", 3)
    End Sub
    Public Sub Prepare5498Esa(ByVal comp As String, ByVal recip As String, ByVal trans As String)
        Prepare(comp, recip, trans)
    End Sub
    Public Sub Combined5498Esa(ByVal comp As String, ByVal recip As String, ByVal trans As String)
        ' Forwards to Combine.
        Combine(comp, recip, trans)
    End Sub
    Public Sub Print5498Esa(ByVal output As String, ByVal copy As String, ByVal twipUpDown As String, ByVal twipLeftRight As String,
                        ByVal twip2ndForm As String, ByVal paper As String)
        PrintBatch(output, copy, twipUpDown, twipLeftRight, twip2ndForm, paper)
    End Sub
    Public Sub Print5498EsaInstructions(ByVal output As String, ByVal copy As String)
        PrintInstructions(output, copy)
    End Sub
    Public Sub SetPrinted5498Esa(ByVal recip As String, ByVal trans As String)
        ' Passes True to the base.
        SetPrinted(recip, trans, True)
    End Sub
    Public Sub SetNotPrinted5498Esa(ByVal recip As String, ByVal trans As String)
        ' Passes False.
        SetPrinted(recip, trans, False)
    End Sub
End Class

Partial Public Class PrintTax5498Sa
    Inherits PrintTaxBase
    Public Sub New(ByVal host As MdiHostVm)
        ' Form "5498-SA", table IrsFormData5498Sa, count 3.
        MyBase.New(host, "5498-SA", "IrsFormData5498Sa", 3)
    End Sub
    Public Sub Prepare5498Sa(ByVal comp As String, ByVal recip As String, ByVal trans As String)
        Prepare(comp, recip, trans)
    End Sub
    Public Sub Combined5498Sa(ByVal comp As String, ByVal recip As String, ByVal trans As String)
        ' Forwards to Combine.
        Combine(comp, recip, trans)
    End Sub
    Public Sub Print5498Sa(ByVal output As String, ByVal copy As String, ByVal twipUpDown As String, ByVal twipLeftRight As String,
                        ByVal twip2ndForm As String, ByVal paper As String)
        ' Forwards all six strings to PrintBatch in the same order as every other class here.
        PrintBatch(output, copy, twipUpDown, twipLeftRight, twip2ndForm, paper)
    End Sub
    Public Sub Print5498SaInstructions(ByVal output As String, ByVal copy As String)
        PrintInstructions(output, copy)
    End Sub
    Public Sub SetPrinted5498Sa(ByVal recip As String, ByVal trans As String)
        ' Passes True to the base.
        SetPrinted(recip, trans, True)
    End Sub
    Public Sub SetNotPrinted5498Sa(ByVal recip As String, ByVal trans As String)
        ' Passes False, the last of the printed-flag pairs in this file.
        SetPrinted(recip, trans, False)
    End Sub
End Class
