Imports System.Windows.Forms

''' <summary>W-2 forms: 2 a sheet, or one employee's copies B, C and 2 on one sheet (3-up, 4-up).</summary>
Public Class PrintTaxW2
    Inherits PrintTaxBase

    Public Sub New(ByVal host As MdiHostVm)
        ' W-2 forms print two a sheet through PrintBatch.
        MyBase.New(host, "W-2", "IrsFormDataW2", 2)
    End Sub

    ''' <summary>W-2 forms carry no corrected flag.</summary>
    Public Overloads Sub PopulateRecipientsForPrinting(ByVal filerId As Integer, ByVal lstToPrint As ListBox, ByVal lstPrinted As ListBox,
            ByVal formName As String, ByVal sortBy As String, ByVal search As String, ByVal filingMethod As Integer, ByVal isAddress As Boolean)
        ' Uses the filer condition alone, so corrected and uncorrected W-2s are listed together.
        FillLists("WHERE r.FilerId = @FilerId", filerId, lstToPrint, lstPrinted, sortBy, search, filingMethod, isAddress)
    End Sub

    Public Sub PrepareW2(ByVal comp As String, ByVal recip As String, ByVal trans As String)
        ' Adds one W-2, or a totals or void slot for recipient "99999", to the batch.
        Prepare(comp, recip, trans)
    End Sub
    Public Sub CombinedW2(ByVal comp As String, ByVal recip As String, ByVal trans As String)
        ' Adds this W-2's amounts to the running totals that PrintTotal later puts in the batch.
        Combine(comp, recip, trans)
    End Sub

    ''' <summary>layout "2UP" prints copy on 2 forms a sheet; "3UP"/"4UP" print copies B, C, 2 (and 2) of each employee on one sheet, copy naming the arrangement.</summary>
    Public Sub PrintW2(ByVal layout As String, ByVal output As String, ByVal copy As String, ByVal twipUpDown As String, ByVal twipLeftRight As String,
                       ByVal twip2ndForm As String, ByVal paper As String)
        ' Any layout other than "3UP" or "4UP" is printed as two forms a sheet of the one copy
        ' given.
        If layout <> "3UP" AndAlso layout <> "4UP" Then
            PrintBatch(output, copy, twipUpDown, twipLeftRight, twip2ndForm, paper)
            Return
        End If
        ' "4UP" prints copy 2 twice for each employee.
        Dim copies = If(layout = "3UP", {"B", "C", "2"}, {"B", "C", "2", "2"})
        Dim slots As New List(Of PrintSlot)
        ' Only slots with a row are repeated, so queued void slots and an unfilled totals slot
        ' drop out; a filled totals slot is repeated like an employee.
        For Each s In Batch.Where(Function(b) b.Row IsNot Nothing)
            For Each c In copies
                slots.Add(New PrintSlot With {.Row = s.Row, .MaskTin = s.MaskTin, .Copy = c})
            Next
        Next
        ' The batch is emptied before drawing, so the forms have to be prepared again for the next
        ' print.
        Batch.Clear()
        If slots.Count = 0 Then Return
        ' perSheet equals the number of copies, so each employee fills one sheet: three employees
        ' in "3UP" give nine slots on three sheets. Only the copy text "4UP-HOR" lays them out as
        ' a two-by-two grid; otherwise they are stacked.
        DrawSlots(output, "Form W-2 " & copy, slots, copies.Length, If(copy = "4UP-HOR", 2, 1), twipUpDown, twipLeftRight, twip2ndForm, paper, False)
    End Sub

    Public Sub PrintW2Instructions(ByVal output As String, ByVal copy As String)
        ' One instructions page for the W-2 table's boxes, titled with the copy given.
        PrintInstructions(output, copy)
    End Sub
    Public Sub SetPrintedW2(ByVal recip As String, ByVal trans As String)
        ' Moves this W-2 to the printed list the next time the lists are filled.
        SetPrinted(recip, trans, True)
    End Sub
    Public Sub SetNotPrintedW2(ByVal recip As String, ByVal trans As String)
        SetPrinted(recip, trans, False)
    End Sub
End Class

''' <summary>W-2C forms of one corrected year.</summary>
Public Class PrintTaxW2C
    Inherits PrintTaxBase

    ''' <summary>The years the payer's W-2C forms correct (Id, YearCorrected).</summary>
    Public Shared Property DtTaxYear As New DataTable()

    Public Sub New(ByVal host As MdiHostVm)
        ' W-2C forms also print two a sheet.
        MyBase.New(host, "W-2C", "IrsFormDataW2c", 2)
    End Sub

    Public Sub RetrieveTaxYear(ByVal comp As String, ByVal filingMethod As Integer)
        ' One row for each corrected year, with MIN(w.Id) giving each year an id; @Method 2 lets
        ' both filing methods through, and forms with no year are left out.
        DtTaxYear = Query("SELECT MIN(w.Id) AS Id, w.YearCorrected FROM IrsFormDataW2c w INNER JOIN Recipient r ON r.Id = w.RecipientId
            WHERE r.FilerId = @FilerId AND (@Method = 2 OR w.IsEFile = @Method) AND IfNull(w.YearCorrected, '') <> ''
            GROUP BY w.YearCorrected ORDER BY w.YearCorrected;", Param("@FilerId", Val(comp)), Param("@Method", filingMethod))
    End Sub

    Public Overloads Sub PopulateRecipientsForPrinting(ByVal filerId As Integer, ByVal lstToPrint As ListBox, ByVal lstPrinted As ListBox,
            ByVal formName As String, ByVal sortBy As String, ByVal search As String, ByVal yearCorrected As String,
            ByVal filingMethod As Integer, ByVal isAddress As Boolean)
        ' IfNull lets an empty year select the forms with no corrected year.
        FillLists("WHERE r.FilerId = @FilerId AND IfNull(frm.YearCorrected, '') = @Year", filerId, lstToPrint, lstPrinted, sortBy, search,
                  filingMethod, isAddress, Param("@Year", Trim(yearCorrected)))
    End Sub

    Public Sub PrepareW2C(ByVal comp As String, ByVal recip As String, ByVal trans As String)
        Prepare(comp, recip, trans)
    End Sub
    Public Sub PrintW2C(ByVal output As String, ByVal copy As String, ByVal twipUpDown As String, ByVal twipLeftRight As String)
        ' There is no second-form offset, and the paper name does not start with "Laser", so only
        ' the entries are drawn.
        PrintBatch(output, copy, twipUpDown, twipLeftRight, "0", "PrePrinted")
    End Sub
    Public Sub SetPrintedW2C(ByVal recip As String, ByVal trans As String)
        ' Moves this W-2C to the printed list the next time the lists are filled.
        SetPrinted(recip, trans, True)
    End Sub
    Public Sub SetNotPrintedW2C(ByVal recip As String, ByVal trans As String)
        SetPrinted(recip, trans, False)
    End Sub
End Class

''' <summary>
''' The W-3 of a payer (or of one state): QueryBuilder.GetW3DataForPrint totals the
''' finished W-2s with the W-3 entries copied into TempW3.
''' </summary>
Public Class PrintTaxW3
    Inherits PrintTaxSummary

    ''' <summary>W2Num, SumWages, SumFedIncomeTWH of the payer's W-2s.</summary>
    Public Shared Property DtTax As New DataTable()
    ''' <summary>The states of the payer's W-2s (Id, StateCode, StateId); "X" stands for all.</summary>
    Public Shared Property DtTaxStates As New DataTable()

    ''' <summary>
    ''' Has no closing semicolon so the by-state query can append its condition. With no matching
    ''' W-2s, W2Num is 0 and both sums are null.
    ''' </summary>
    Private Const W2Totals As String = "SELECT COUNT(*) AS W2Num, SUM(w.AmtWages) AS SumWages, SUM(w.AmtFedIncomeTWH) AS SumFedIncomeTWH
        FROM IrsFormDataW2 w INNER JOIN Recipient r ON r.Id = w.RecipientId WHERE r.FilerId = @FilerId AND (@Method = 2 OR w.IsEFile = @Method)"

    Public Sub New(ByVal host As MdiHostVm)
        MyBase.New(host, "W-3", "IrsFormDataW2")
    End Sub

    Public Sub RetrieveTaxData(ByVal comp As String, ByVal filingMethod As Integer)
        ' @Method 2 counts both paper and e-filed W-2s.
        DtTax = Query(W2Totals & ";", Param("@FilerId", Val(comp)), Param("@Method", filingMethod))
    End Sub

    Public Sub RetrieveTaxDataByState(ByVal comp As String, ByVal stateCode As String, ByVal stateId As String, ByVal filingMethod As Integer)
        ' A W-2 counts for the state when either of its two state slots holds that code.
        DtTax = Query(W2Totals & " AND (w.StateCode1 = @State OR w.StateCode2 = @State);",
                      Param("@FilerId", Val(comp)), Param("@Method", filingMethod), Param("@State", stateCode))
    End Sub

    Public Sub RetrieveTaxStates(ByVal comp As String, ByVal filingMethod As Integer)
        ' The first row, "X" with Id 0, stands for all states. Then comes each distinct state code
        ' and id pair taken from both state slots, so a W-2 with two states adds to two rows;
        ' blank codes are dropped.
        DtTaxStates = Query("SELECT 0 AS Id, 'X' AS StateCode, '' AS StateId UNION ALL
            SELECT MIN(Id), StateCode, StateId FROM (
              SELECT w.Id, w.StateCode1 AS StateCode, w.StateId1 AS StateId, w.IsEFile FROM IrsFormDataW2 w INNER JOIN Recipient r ON r.Id = w.RecipientId WHERE r.FilerId = @FilerId
              UNION ALL
              SELECT w.Id, w.StateCode2, w.StateId2, w.IsEFile FROM IrsFormDataW2 w INNER JOIN Recipient r ON r.Id = w.RecipientId WHERE r.FilerId = @FilerId)
            WHERE IfNull(Trim(StateCode), '') <> '' AND (@Method = 2 OR IsEFile = @Method) GROUP BY StateCode, StateId;",
            Param("@FilerId", Val(comp)), Param("@Method", filingMethod))
    End Sub

    ''' <summary>The W-2 lists, narrowed to one state unless stateCode is "X" or empty.</summary>
    Public Overloads Sub PopulateRecipientsForPrinting(ByVal filerId As Integer, ByVal lstToPrint As ListBox, ByVal lstPrinted As ListBox,
            ByVal formName As String, ByVal sortBy As String, ByVal search As String, ByVal stateCode As String,
            ByVal filingMethod As Integer, ByVal isAddress As Boolean)
        Dim where = "WHERE r.FilerId = @FilerId"
        ' Only a trimmed code of exactly two characters narrows the list, so "X" or "" list all of
        ' the payer's W-2s; @State is passed either way.
        If Trim(stateCode).Length = 2 Then where &= " AND (frm.StateCode1 = @State OR frm.StateCode2 = @State)"
        FillLists(where, filerId, lstToPrint, lstPrinted, sortBy, search, filingMethod, isAddress, Param("@State", Trim(stateCode)))
    End Sub

    Public Sub RevertW2ToUnFinished()
        ' Has no WHERE clause: every row of IrsFormDataW2, of any filer, becomes unfinished.
        DbUtils.ExecuteSqLiteNonQuery(BaseVm.ConnectionString, "UPDATE IrsFormDataW2 SET IsFinished = 0;")
    End Sub
    Public Sub ConvertListOfFinishedW2(ByVal recip As String, ByVal trans As String)
        ' Marks one W-2 finished, matched by recipient and trimmed ClientId.
        DbUtils.ExecuteSqLiteNonQuery(BaseVm.ConnectionString, "UPDATE IrsFormDataW2 SET IsFinished = 1 WHERE RecipientId = @RecipientId AND IfNull(Trim(ClientId), '') = @ClientId;",
            New SQLiteParameter() {Param("@RecipientId", Val(recip)), Param("@ClientId", Trim(trans))})
    End Sub
    Public Sub ConvertAllW2ToFinished()
        ' Marks every row of IrsFormDataW2 finished, of any filer.
        DbUtils.ExecuteSqLiteNonQuery(BaseVm.ConnectionString, "UPDATE IrsFormDataW2 SET IsFinished = 1;")
    End Sub

    ''' <summary>Totals the payer's finished W-2s (of one state when stateCode is a state) for the W-3.</summary>
    Public Sub PrepareW3ByFilerByState(ByVal comp As String, ByVal stateCode As String, ByVal stateId As String)
        ' Val gives 0 for an id with no leading digits.
        Dim filerId = CInt(Val(comp))
        ' The temporary table is created and filled with this filer's W-3 rows before
        ' GetW3DataForPrint's SQL runs against it.
        DbUtils.ExecuteSqLiteNonQuery(BaseVm.ConnectionString, QueryBuilder.CreateTempW3())
        DbUtils.ExecuteSqLiteNonQuery(BaseVm.ConnectionString, "INSERT INTO TempW3 SELECT * FROM IrsFormDataW3 WHERE FilerId = @FilerId;",
            New SQLiteParameter() {Param("@FilerId", filerId)})
        ' A missing state code or id is read as "".
        Dim code = If(stateCode, ""), id = If(stateId, "")
        Dim data = Query(QueryBuilder.GetW3DataForPrint(filerId, code, id), Param("@State", code))
        ' If the query returns no row, nothing is added.
        If data.Rows.Count = 0 Then Return
        Dim w3 = data.Rows(0)
        ' The payer's boxes go in first, then the W-3 boxes in form order.
        AddPayerBoxes(PayerRow(comp))
        AddBox("a Control number", w3("ControlNo"))
        AddBox("Number of Forms W-2", w3("W2number"))
        AddAmount("1 Wages, tips, other compensation", w3("SumWages"))
        AddAmount("2 Federal income tax withheld", w3("SumFedIncomeTWH"))
        AddAmount("3 Social security wages", w3("SumSSWages"))
        AddAmount("4 Social security tax withheld", w3("SumSSTWH"))
        AddAmount("5 Medicare wages and tips", w3("SumMedicareWagesTips"))
        AddAmount("6 Medicare tax withheld", w3("SumMedicareTWH"))
        AddAmount("7 Social security tips", w3("SumSSTips"))
        AddAmount("8 Allocated tips", w3("SumAllocatedTips"))
        AddAmount("10 Dependent care benefits", w3("SumDependentCareBenefits"))
        AddAmount("11 Nonqualified plans", w3("SumNonqualifiedPlans"))
        AddAmount("12a Deferred compensation", w3("SumCodeAmt"))
        ' The state box appears only for a two-character code, so "X" or "" leave it out.
        If code.Length = 2 Then AddBox("15 State / Employer's state ID number", code & " " & id)
        AddAmount("16 State wages, tips, etc.", w3("SumStateWages"))
        AddAmount("17 State income tax", w3("SumStateIncome"))
        AddAmount("18 Local wages, tips, etc.", w3("SumLocalWages"))
        AddAmount("19 Local income tax", w3("SumLocalincome"))
    End Sub

    Public Sub PrintW3(ByVal output As String, ByVal copy As String, ByVal twipUpDown As String, ByVal twipLeftRight As String, ByVal paper As String)
        ' The boxes collected by PrepareW3ByFilerByState are passed on through PrintSummary, with
        ' "" as its second argument.
        PrintSummary(output, "", twipUpDown, twipLeftRight, paper)
    End Sub
End Class

''' <summary>The W-3C of a payer's W-2C forms of one corrected year, by state.</summary>
Public Class PrintTaxW3C
    Inherits PrintTaxSummary

    ''' <summary>The state pairs of the year's W-2C forms (Id, StateCodeCorrect, StateIdCorrect, StateCode, StateId).</summary>
    Public Shared Property DtTaxStates As New DataTable()
    ''' <summary>The years corrected (Id, YearCorrected).</summary>
    Public Shared Property DtYear As New DataTable()

    Public Sub New(ByVal host As MdiHostVm)
        ' Both the W-3C and the W-2C lists read the W-2C table.
        MyBase.New(host, "W-3C", "IrsFormDataW2c")
    End Sub

    Public Sub RetrieveYearData(ByVal comp As String, ByVal filingMethod As Integer)
        ' Gives one row for each corrected year, built as in PrintTaxW2C.RetrieveTaxYear.
        DtYear = Query("SELECT MIN(w.Id) AS Id, w.YearCorrected FROM IrsFormDataW2c w INNER JOIN Recipient r ON r.Id = w.RecipientId
            WHERE r.FilerId = @FilerId AND (@Method = 2 OR w.IsEFile = @Method) AND IfNull(w.YearCorrected, '') <> ''
            GROUP BY w.YearCorrected ORDER BY w.YearCorrected;", Param("@FilerId", Val(comp)), Param("@Method", filingMethod))
    End Sub

    Public Sub RetrieveTaxStates(ByVal comp As String, ByVal filingMethod As Integer, ByVal year As String)
        ' Takes both state slots of each W-2C, pairing the correct code and id with the reported
        ' ones, and groups equal pairs under their smallest id. Slots with no correct code are
        ' dropped, and the year must match exactly after trimming the argument.
        DtTaxStates = Query("SELECT MIN(Id) AS Id, StateCodeCorrect, StateIdCorrect, StateCode, StateId FROM (
              SELECT w.Id, w.StateCode1Correct AS StateCodeCorrect, w.StateId1Correct AS StateIdCorrect, w.StateCode1Reported AS StateCode,
                     w.StateId1Reported AS StateId, w.IsEFile, w.YearCorrected FROM IrsFormDataW2c w INNER JOIN Recipient r ON r.Id = w.RecipientId WHERE r.FilerId = @FilerId
              UNION ALL
              SELECT w.Id, w.StateCode2Correct, w.StateId2Correct, w.StateCode2Reported, w.StateId2Reported, w.IsEFile, w.YearCorrected
                FROM IrsFormDataW2c w INNER JOIN Recipient r ON r.Id = w.RecipientId WHERE r.FilerId = @FilerId)
            WHERE IfNull(Trim(StateCodeCorrect), '') <> '' AND YearCorrected = @Year AND (@Method = 2 OR IsEFile = @Method)
            GROUP BY StateCodeCorrect, StateIdCorrect, StateCode, StateId;",
            Param("@FilerId", Val(comp)), Param("@Method", filingMethod), Param("@Year", Trim(year)))
    End Sub

    Public Overloads Sub PopulateRecipientsForPrinting(ByVal filerId As Integer, ByVal lstToPrint As ListBox, ByVal lstPrinted As ListBox,
            ByVal formName As String, ByVal sortBy As String, ByVal search As String, ByVal year As String,
            ByVal filingMethod As Integer, ByVal isAddress As Boolean)
        ' The lists are limited to the forms of the corrected year given; an empty year selects
        ' forms with no year.
        FillLists("WHERE r.FilerId = @FilerId AND IfNull(frm.YearCorrected, '') = @Year", filerId, lstToPrint, lstPrinted, sortBy, search,
                  filingMethod, isAddress, Param("@Year", Trim(year)))
    End Sub

    ''' <summary>The reported and corrected state and local totals of the year's W-2C forms for one state pair.</summary>
    Public Sub PrepareW3CByFilerByState(ByVal comp As String, ByVal stateCodeCorrect As String, ByVal stateIdCorrect As String,
                                        ByVal stateCode As String, ByVal stateId As String, ByVal year As String)
        Dim filerId = CInt(Val(comp))
        AddPayerBoxes(PayerRow(comp))
        AddBox("Tax year being corrected", year)
        ' Counts all of the filer's W-2c forms for the year, whatever the filing method or state.
        AddBox("Number of Forms W-2c", DbUtils.ExecuteSqLiteScalar(BaseVm.ConnectionString, "SELECT COUNT(*) FROM IrsFormDataW2c w INNER JOIN Recipient r
            ON r.Id = w.RecipientId WHERE r.FilerId = @FilerId AND w.YearCorrected = @Year;",
            New SQLiteParameter() {Param("@FilerId", filerId), Param("@Year", Trim(year))}))
        ' Without a correct state, only the payer, year and count boxes are added.
        If String.IsNullOrEmpty(stateCodeCorrect) Then Return
        Dim data = Query(QueryBuilder.GetW3CTaxStatesByFilerForPrint(filerId, stateCode, stateId, stateCodeCorrect, stateIdCorrect, year))
        ' The state boxes are added before the totals are checked, so they print even when no
        ' totals come back.
        AddBox("State previously reported / ID", stateCode & " " & stateId)
        AddBox("State correct / ID", stateCodeCorrect & " " & stateIdCorrect)
        ' An empty result leaves the amount boxes out.
        If data.Rows.Count = 0 Then Return
        Dim t = data.Rows(0)
        AddAmount("16 State wages previously reported", t("StateWagesTotalReported"))
        AddAmount("16 State wages correct", t("StateWagesTotalCorrect"))
        AddAmount("17 State income tax previously reported", t("StateTaxTotalReported"))
        AddAmount("17 State income tax correct", t("StateTaxTotalCorrect"))
        AddAmount("18 Local wages previously reported", t("LocalWagesTotalReported"))
        AddAmount("18 Local wages correct", t("LocalWagesTotalCorrect"))
        AddAmount("19 Local income tax previously reported", t("LocalTaxTotalReported"))
        AddAmount("19 Local income tax correct", t("LocalTaxTotalCorrect"))
    End Sub

    Public Sub PrintW3C(ByVal output As String, ByVal copy As String, ByVal twipUpDown As String, ByVal twipLeftRight As String, ByVal paper As String)
        ' The boxes collected by PrepareW3CByFilerByState are passed on through PrintSummary, with
        ' "" as its second argument.
        PrintSummary(output, "", twipUpDown, twipLeftRight, paper)
    End Sub
End Class
