' Builds SQL text for printing W-3 style summaries of a filer's W-2 rows; neither method opens a
' connection or runs the query. GetW3DataForPrint stacks three parts joined on the filer id: one
' row of wage and withholding totals, one row of lettered-code amounts with a count of grouped
' W-2s, and an optional TempW3 row. GetW3TaxStatesForPrinting returns one row of state and local
' totals, either for a single state code or, with "X", across every state slot. Both splice the
' filer id and the state values into the text, doubling single quotes in the string values.
Imports LanraNix.Utilities.TaxTools.Taxes

Partial Public Class QueryBuilder


    ''' <summary>
    ''' Printf format used in every code-amount column, so each matched slot amount is rendered with
    ''' two decimal places before the slots are added; 1200.456 becomes 1200.46. Being Shared and
    ''' not ReadOnly, any assignment to it changes every query built afterwards in the process.
    ''' </summary>
    Private Shared DecimalString As String = "'%.2f'"


    ''' <summary>
    ''' Returns query text only and runs nothing. A two-character statecode limits every total to
    ''' W-2s naming that state in either state slot, and the state and local totals to the slots
    ''' naming it, which the caller passes as @State; any other length gives all-state totals. A
    ''' Nothing statecode throws on Length. The query yields no row when the filer has no matching
    ''' W-2 rows.
    ''' </summary>
    Public Shared Function GetW3DataForPrint(ByRef filerId As Integer, ByRef statecode As String, ByRef stateid As String) As String
        Dim sqlQuery As String = ""

        ' The sw2 derived table returns one grouped row per filer: its name, address and contact
        ' columns, then the optional StateCode and StateId literals, then the box totals appended
        ' below.
        sqlQuery = "select sw2.*, w3.*, sw2codes.SumCodeAmt, sw2codes.W2Num AS W2number, sw2codes.HasCode 
            from (select f.Id, f.TaxId, f.name1, f.name2, f.address1, f.address2, 
            f.city, f.state, f.CountryCode, f.zip, f.Type, f.Kind, f.Phone, f.contactname, f.CompContactEmail, f.EmployerFaxNum, "

        ' StateCode and StateId columns exist only in filtered output, so readers of the result
        ' must tolerate their absence. Doubling single quotes keeps the values inside their SQL
        ' literals. With a state chosen, a slot's state and local amounts count only when the slot
        ' names that state.
        Dim slot1 As String = "", slot2 As String = "", slotEnd As String = ""
        ' A statecode such as "CA" takes this branch; "X" or any other length leaves slot1, slot2
        ' and slotEnd empty, so the CASE wrappers vanish from the concatenation and each state and
        ' local sum covers both slots of every row.
        If statecode.Length = 2 Then
            sqlQuery &= "'" & Replace(statecode, "'", "''") & "' as StateCode, '" & Replace(stateid, "'", "''") & "' as StateId, "
            ' A CASE without ELSE yields NULL for a slot naming another state, and SUM skips
            ' NULLs, so a W-2 with slot 1 "CA" and slot 2 "NY" adds only its slot 1 amounts when
            ' @State is "CA".
            slot1 = "CASE WHEN w2.StateCode1 = @State THEN "
            slot2 = "CASE WHEN w2.StateCode2 = @State THEN "
            slotEnd = " END"
        End If

        ' filerId is an Integer, so it can only render as digits and needs no quoting. SUM of an
        ' all-NULL column is NULL, so each slot sum counts as zero when the slot is empty.
        sqlQuery &= "SUM(w2.Wages) as SumWages, 
                SUM(w2.FEDTX_WH) as SumFedIncomeTWH, 
                SUM(w2.SS_WAGES) as SumSSWages, 
                SUM(w2.SSTX_WH) as SumSSTWH, 
                SUM(w2.MED_WAGES) as SumMedicareWagesTips, 
                SUM(w2.MEDTX_WH) as SumMedicareTWH, 
                SUM(w2.SS_TIPS) as SumSSTips, 
                SUM(w2.ALLOC_TIPS) as SumAllocatedTips, 
                SUM(w2.DEP_BENF) as SumDependentCareBenefits, 
                SUM(w2.NON_PLAN) as SumNonqualifiedPlans, 
                IFNULL(SUM(" & slot1 & "w2.AmtStateIncome1" & slotEnd & "), 0) + IFNULL(SUM(" & slot2 & "w2.AmtStateIncome2" & slotEnd & "), 0) as SumStateIncome, 
                IFNULL(SUM(" & slot1 & "w2.AmtStateWages1" & slotEnd & "), 0) + IFNULL(SUM(" & slot2 & "w2.AmtStateWages2" & slotEnd & "), 0) as SumStateWages, 
                IFNULL(SUM(" & slot1 & "w2.AmtLocalWages1" & slotEnd & "), 0) + IFNULL(SUM(" & slot2 & "w2.AmtLocalWages2" & slotEnd & "), 0) as SumLocalWages, 
                IFNULL(SUM(" & slot1 & "w2.AmtLocalIncome1" & slotEnd & "), 0) + IFNULL(SUM(" & slot2 & "w2.AmtLocalIncome2" & slotEnd & "), 0) as SumLocalincome     
                from vwFilers f inner join Recipient r on f.Id = r.FilerId 
                inner join viewFormW2PerRecipientPerFiler w2 on r.Id = w2.PERSID where f.Id = " & filerId


        ' This predicate and the one appended to the code subquery must stay in step: both narrow
        ' to W-2 rows naming the state in either slot, so the box totals and the code totals
        ' describe the same set of W-2s.
        If statecode.Length = 2 Then
            sqlQuery &= " And (w2.StateCode1 = '" & Replace(statecode, "'", "''") & "' or w2.StateCode2 = '" & Replace(statecode, "'", "''") & "') "
        End If

        ' The innermost query c groups W-2 rows by filer, PERSID and ID_CLIENT; for each lettered
        ' code it adds, across slots CodeA to CodeD, the slot amount when the slot holds that code
        ' and 0 otherwise, with MAX collapsing the group's rows per slot, and each Has column
        ' counts the slots holding that code. The middle query adds those per-group values into
        ' SumCodeAmt and HasCode, and Count(*) gives the number of groups as W2Num. Example: one
        ' group with CodeA 'D' 1200 and CodeC 'E' 300 gives D 1200, E 300, SumCodeAmt 1500 and
        ' HasCode 2.
        sqlQuery &= " group by f.Id, f.TaxId, f.name1, f.name2, f.address1, f.address2, f.city, f.state, f.zip, f.Type, f.Kind, 
                f.Phone, f.contactname, f.CompContactEmail, f.EmployerFaxNum) sw2 
                inner join (select f.Id, SUM(c.D) + SUM(c.E) + SUM(c.F) + SUM(c.G) + SUM(c.H) + SUM(c.S) + SUM(c.Y) + SUM(c.AA) + SUM(c.BB) + SUM(c.EE) as SumCodeAmt, 
                SUM(c.HasD) + SUM(c.HasE) + SUM(c.HasF) + SUM(c.HasG) + SUM(c.HasH) + SUM(c.HasS) + SUM(c.HasY) + SUM(c.HasAA) + SUM(c.HasBB) + SUM(c.HasEE) as HasCode, 
                Count(*) as W2Num from Filer f inner join (select f.Id as fId, w2.PersId, 
                MAX(case w2.CodeA when 'D' then Printf(" & DecimalString & ", W2.AmtA) else 0 end) + 
                MAX(case w2.CodeB when 'D' then Printf(" & DecimalString & ", W2.AmtB) else 0 end) +
                MAX(case w2.CodeC when 'D' then Printf(" & DecimalString & ", W2.AmtC) else 0 end) +
                MAX(case w2.CodeD when 'D' then Printf(" & DecimalString & ", W2.AmtD) else 0 end) as 'D',
                MAX(case w2.CodeA when 'E' then Printf(" & DecimalString & ", W2.AmtA) else 0 end) + 
                MAX(case w2.CodeB when 'E' then Printf(" & DecimalString & ", W2.AmtB) else 0 end) +
                MAX(case w2.CodeC when 'E' then Printf(" & DecimalString & ", W2.AmtC) else 0 end) +
                MAX(case w2.CodeD when 'E' then Printf(" & DecimalString & ", W2.AmtD) else 0 end) as 'E',
                MAX(case w2.CodeA when 'F' then Printf(" & DecimalString & ", W2.AmtA) else 0 end) + 
                MAX(case w2.CodeB when 'F' then Printf(" & DecimalString & ", W2.AmtB) else 0 end) +
                MAX(case w2.CodeC when 'F' then Printf(" & DecimalString & ", W2.AmtC) else 0 end) +
                MAX(case w2.CodeD when 'F' then Printf(" & DecimalString & ", W2.AmtD) else 0 end) as 'F',
                MAX(case w2.CodeA when 'G' then Printf(" & DecimalString & ", W2.AmtA) else 0 end) + 
                MAX(case w2.CodeB when 'G' then Printf(" & DecimalString & ", W2.AmtB) else 0 end) +
                MAX(case w2.CodeC when 'G' then Printf(" & DecimalString & ", W2.AmtC) else 0 end) +
                MAX(case w2.CodeD when 'G' then Printf(" & DecimalString & ", W2.AmtD) else 0 end) as 'G',
                MAX(case w2.CodeA when 'H' then Printf(" & DecimalString & ", W2.AmtA) else 0 end) + 
                MAX(case w2.CodeB when 'H' then Printf(" & DecimalString & ", W2.AmtB) else 0 end) +
                MAX(case w2.CodeC when 'H' then Printf(" & DecimalString & ", W2.AmtC) else 0 end) +
                MAX(case w2.CodeD when 'H' then Printf(" & DecimalString & ", W2.AmtD) else 0 end) as 'H',
                MAX(case w2.CodeA when 'S' then Printf(" & DecimalString & ", W2.AmtA) else 0 end) + 
                MAX(case w2.CodeB when 'S' then Printf(" & DecimalString & ", W2.AmtB) else 0 end) +
                MAX(case w2.CodeC when 'S' then Printf(" & DecimalString & ", W2.AmtC) else 0 end) +
                MAX(case w2.CodeD when 'S' then Printf(" & DecimalString & ", W2.AmtD) else 0 end) as 'S',
                MAX(case w2.CodeA when 'Y' then Printf(" & DecimalString & ", W2.AmtA) else 0 end) + 
                MAX(case w2.CodeB when 'Y' then Printf(" & DecimalString & ", W2.AmtB) else 0 end) +
                MAX(case w2.CodeC when 'Y' then Printf(" & DecimalString & ", W2.AmtC) else 0 end) +
                MAX(case w2.CodeD when 'Y' then Printf(" & DecimalString & ", W2.AmtD) else 0 end) as 'Y',
                MAX(case w2.CodeA when 'AA' then Printf(" & DecimalString & ", W2.AmtA) else 0 end) + 
                MAX(case w2.CodeB when 'AA' then Printf(" & DecimalString & ", W2.AmtB) else 0 end) +
                MAX(case w2.CodeC when 'AA' then Printf(" & DecimalString & ", W2.AmtC) else 0 end) +
                MAX(case w2.CodeD when 'AA' then Printf(" & DecimalString & ", W2.AmtD) else 0 end) as 'AA',
                MAX(case w2.CodeA when 'BB' then Printf(" & DecimalString & ", W2.AmtA) else 0 end) + 
                MAX(case w2.CodeB when 'BB' then Printf(" & DecimalString & ", W2.AmtB) else 0 end) +
                MAX(case w2.CodeC when 'BB' then Printf(" & DecimalString & ", W2.AmtC) else 0 end) +
                MAX(case w2.CodeD when 'BB' then Printf(" & DecimalString & ", W2.AmtD) else 0 end) as 'BB',
                MAX(case w2.CodeA when 'EE' then Printf(" & DecimalString & ", W2.AmtA) else 0 end) + 
                MAX(case w2.CodeB when 'EE' then Printf(" & DecimalString & ", W2.AmtB) else 0 end) +
                MAX(case w2.CodeC when 'EE' then Printf(" & DecimalString & ", W2.AmtC) else 0 end) +
                MAX(case w2.CodeD when 'EE' then Printf(" & DecimalString & ", W2.AmtD) else 0 end) as 'EE',
                MAX(case w2.CodeA when 'D' then 1 else 0 end) + 
                MAX(case w2.CodeB when 'D' then 1 else 0 end) +
                MAX(case w2.CodeC when 'D' then 1 else 0 end) +
                MAX(case w2.CodeD when 'D' then 1 else 0 end) as 'HasD',
                MAX(case w2.CodeA when 'E' then 1 else 0 end) + 
                MAX(case w2.CodeB when 'E' then 1 else 0 end) +
                MAX(case w2.CodeC when 'E' then 1 else 0 end) +
                MAX(case w2.CodeD when 'E' then 1 else 0 end) as 'HasE',
                MAX(case w2.CodeA when 'F' then 1 else 0 end) + 
                MAX(case w2.CodeB when 'F' then 1 else 0 end) +
                MAX(case w2.CodeC when 'F' then 1 else 0 end) +
                MAX(case w2.CodeD when 'F' then 1 else 0 end) as 'HasF',
                MAX(case w2.CodeA when 'G' then 1 else 0 end) + 
                MAX(case w2.CodeB when 'G' then 1 else 0 end) +
                MAX(case w2.CodeC when 'G' then 1 else 0 end) +
                MAX(case w2.CodeD when 'G' then 1 else 0 end) as 'HasG',
                MAX(case w2.CodeA when 'H' then 1 else 0 end) + 
                MAX(case w2.CodeB when 'H' then 1 else 0 end) +
                MAX(case w2.CodeC when 'H' then 1 else 0 end) +
                MAX(case w2.CodeD when 'H' then 1 else 0 end) as 'HasH',
                MAX(case w2.CodeA when 'S' then 1 else 0 end) + 
                MAX(case w2.CodeB when 'S' then 1 else 0 end) +
                MAX(case w2.CodeC when 'S' then 1 else 0 end) +
                MAX(case w2.CodeD when 'S' then 1 else 0 end) as 'HasS',
                MAX(case w2.CodeA when 'Y' then 1 else 0 end) + 
                MAX(case w2.CodeB when 'Y' then 1 else 0 end) +
                MAX(case w2.CodeC when 'Y' then 1 else 0 end) +
                MAX(case w2.CodeD when 'Y' then 1 else 0 end) as 'HasY',
                MAX(case w2.CodeA when 'AA' then 1 else 0 end) + 
                MAX(case w2.CodeB when 'AA' then 1 else 0 end) +
                MAX(case w2.CodeC when 'AA' then 1 else 0 end) +
                MAX(case w2.CodeD when 'AA' then 1 else 0 end) as 'HasAA',
                MAX(case w2.CodeA when 'BB' then 1 else 0 end) + 
                MAX(case w2.CodeB when 'BB' then 1 else 0 end) +
                MAX(case w2.CodeC when 'BB' then 1 else 0 end) +
                MAX(case w2.CodeD when 'BB' then 1 else 0 end) as 'HasBB',
                MAX(case w2.CodeA when 'EE' then 1 else 0 end) + 
                MAX(case w2.CodeB when 'EE' then 1 else 0 end) +
                MAX(case w2.CodeC when 'EE' then 1 else 0 end) +
                MAX(case w2.CodeD when 'EE' then 1 else 0 end) as 'HasEE'
                from vwFilers f inner join Recipient r on f.Id = r.FilerId 
                inner join viewFormW2PerRecipientPerFiler w2 on r.Id = w2.PERSID where f.Id = " & filerId


        ' Appended to the where clause of c ahead of its group by, so the code totals and W2Num
        ' count only W-2 rows naming the state in a slot; unlike the state and local sums, the
        ' code amounts are not split by which slot names the state.
        If statecode.Length = 2 Then
            sqlQuery &= " And (w2.StateCode1 = '" & Replace(statecode, "'", "''") & "' or w2.StateCode2 = '" & Replace(statecode, "'", "''") & "') "
        End If

        ' The inner join to sw2codes keeps a filer only when both sides produced a row, while the
        ' left join keeps it when TempW3 has no entry for the filer, leaving every w3 column NULL.
        sqlQuery &= " group by f.Id, w2.PERSID, w2.ID_CLIENT) c on f.Id = c.fId group by f.Id) sw2codes on sw2.Id = sw2codes.Id 
                    left join TempW3 w3 on sw2.Id = w3.FilerId;"


        ' None of the ByRef parameters is assigned in this method, so the caller's variables come
        ' back unchanged.
        Return sqlQuery

    End Function

    ''' <summary>
    ''' Returns query text for a single row of state and local totals for one filer. Unlike
    ''' GetW3DataForPrint, it tests statecode against "X" rather than by length, and its final
    ''' select aggregates without GROUP BY, so the query yields exactly one row, with NULL totals
    ''' when no slot matches.
    ''' </summary>
    Public Shared Function GetW3TaxStatesForPrinting(ByRef filerId As Integer, ByRef statecode As String, ByRef stateid As String) As String
        Dim sqlQuery As String = ""
        ' Any value other than "X", whatever its length, is taken as a state code and compared
        ' literally against both slots.
        If statecode <> "X" Then
            ' Slot 1 and slot 2 of each W-2 become separate rows through UNION ALL, which keeps
            ' duplicates: a W-2 with both slots naming "CA" and state wages 1000 and 500 adds 1500
            ' to StateWagesTotal. Slot 1 rows are read through vwFilers and
            ' viewFormW2PerRecipientPerFiler, slot 2 rows through Filer and IrsFormDataW2, so a
            ' change to one half's joins does not carry over to the other. The StateId in the
            ' result is the caller's stateid echoed back.
            sqlQuery = "with w2states as (select w2.StateCode1 as StateCode, w2.StateId1 as StateId, w2.AmtStateWages1 as StateWages, 
            w2.AmtStateIncome1 as StateIncome, w2.AmtLocalWages1 as LocalWages, w2.AmtLocalIncome1 as LocalIncome 
            from vwFilers f inner join Recipient r on r.FilerId = f.Id inner join viewFormW2PerRecipientPerFiler w2 on r.Id = w2.PERSID 
            where f.Id = " & filerId & " and w2.StateCode1 = '" & Replace(statecode, "'", "''") & "' 
            union all
            select w2.StateCode2 as StateCode, w2.StateId2 as StateId, w2.AmtStateWages2 as StateWages, 
            w2.AmtStateIncome2 as StateIncome, w2.AmtLocalWages2 as LocalWages, w2.AmtLocalIncome2 as LocalIncome 
            from Filer f inner join Recipient r on r.FilerId = f.Id inner join IrsFormDataW2 w2 on r.Id = w2.RecipientId 
            where f.Id = " & filerId & " and w2.StateCode2 = '" & Replace(statecode, "'", "''") & "') 
            select " & filerId & " as Id, '" & Replace(statecode, "'", "''") & "' as StateCode, '" & Replace(stateid, "'", "''") & "' as StateId, SUM(StateWages) as StateWagesTotal, 
            SUM(StateIncome) as StateIncomeTotal, SUM(LocalWages) as LocalWagesTotal, SUM(LocalIncome) as LocalIncomeTotal from w2states
            where StateCode = '" & Replace(statecode, "'", "''") & "';"
        Else
            ' With "X" every slot of every W-2 counts whatever its state code, while slots with
            ' NULL amounts add nothing because SUM skips NULL; the result labels itself StateCode
            ' 'X' with a blank StateId, and the stateid argument is not read on this path.
            sqlQuery = "with w2states as (select w2.StateCode1 as StateCode, w2.StateId1 as StateId, w2.AmtStateWages1 as StateWages, 
            w2.AmtStateIncome1 as StateIncome, w2.AmtLocalWages1 as LocalWages, w2.AmtLocalIncome1 as LocalIncome 
            from vwFilers f inner join Recipient r on r.FilerId = f.Id inner join viewFormW2PerRecipientPerFiler w2 on r.Id = w2.PERSID 
            where f.Id = " & filerId & "  
            union all
            select w2.StateCode2 as StateCode, w2.StateId2 as StateId, w2.AmtStateWages2 as StateWages, 
            w2.AmtStateIncome2 as StateIncome, w2.AmtLocalWages2 as LocalWages, w2.AmtLocalIncome2 as LocalIncome 
            from Filer f inner join Recipient r on r.FilerId = f.Id inner join IrsFormDataW2 w2 on r.Id = w2.RecipientId 
            where f.Id = " & filerId & ") 
            select " & filerId & " as Id, 'X' as StateCode, '' as StateId, SUM(StateWages) as StateWagesTotal, 
            SUM(StateIncome) as StateIncomeTotal, SUM(LocalWages) as LocalWagesTotal, SUM(LocalIncome) as LocalIncomeTotal from w2states;"
        End If

        Return sqlQuery
    End Function

End Class
