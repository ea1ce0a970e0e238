''' <summary>
''' The print screen's captions and the form alignments the user saves. An alignment is
''' kept per form name ("1099-INT", "1096" ...) as "form;line;column;form2" in FormAlignment.txt
''' beside the database.
''' </summary>
Public Class PrintTaxForms
    Public ReadOnly Property SelectPayer As String = "Select Payer"
    Public ReadOnly Property SelectTaxForm As String = "Select Tax Form"
    Public ReadOnly Property SelectSortOption As String = "Select Sort Option"
    Public ReadOnly Property SelectAllRecipients As String = "Select All Recipients"
    Public ReadOnly Property DeselectAllRecipients As String = "Deselect All Recipients"
    ''' <summary>
    ''' Begins with a space so that a count placed in front reads as a phrase: 3 followed by this
    ''' text gives "3 payee(s) selected to print".
    ''' </summary>
    Public ReadOnly Property SelectPayeesToPrint As String = " payee(s) selected to print"
    ''' <summary>
    ''' Holds the same text as SelectPayeesToPrint, so either property yields the identical caption.
    ''' </summary>
    Public ReadOnly Property SelectAllPayeesToPrint As String = " payee(s) selected to print"
    Public ReadOnly Property SelectAllPrintedRecipients As String = " printed payee(s) selected"
    Public ReadOnly Property SearchRecipient As String = "Search for Recipient"
    ''' <summary>
    ''' Kept as a string, not a number, so any numeric use has to parse it; "0" parses to zero.
    ''' </summary>
    Public ReadOnly Property DefaultThresholdValue As String = "0"
    ''' <summary>The trans ids of the "99999" slots: a totals form and a blank (void) form.</summary>
    Public ReadOnly Property ValueOfTransIdForTotals As String = "TOT"
    Public ReadOnly Property ValueOfTransIdForVoid As String = "VOD"
    Public ReadOnly Property CopyA As String = "Copy A"
    Public ReadOnly Property CopyB As String = "Copy B"
    Public ReadOnly Property CopyC As String = "Copy C"
    Public ReadOnly Property Copy1 As String = "Copy 1"
    Public ReadOnly Property Copy2 As String = "Copy 2"
    Public ReadOnly Property CopyIrs As String = "IRS Copy"
    Public ReadOnly Property CopyEmployee As String = "Employee Copy"
    Public ReadOnly Property CopyEmployer As String = "Employer Copy"
    Public ReadOnly Property DefaultLine As String = "UpDown"
    Public ReadOnly Property DefaultColumn As String = "LeftRight"
    ''' <summary>
    ''' Each new instance reads the enum description through EnumUtil, so changing that description
    ''' changes this caption with no edit here.
    ''' </summary>
    Public ReadOnly Property EfileMethod As String = EnumUtil.GetEnumDescription(FilingMethodType._E)
    Public ReadOnly Property PaperMethod As String = EnumUtil.GetEnumDescription(FilingMethodType._P)
    Public ReadOnly Property Title1096 As String = "1096 Information"
    Public ReadOnly Property TitleW3 As String = "W-3 Information"
    Public ReadOnly Property TestPrintTitle As String = "Test Print Alignment"

    ''' <summary>
    ''' Shared by every instance and keyed without regard to case, so "1099-int" and "1099-INT" are
    ''' one entry. Each value is a whole saved line, form name included.
    ''' </summary>
    Private Shared ReadOnly Alignments As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)

    Private Shared ReadOnly Property AlignmentFile As String
        Get
            ' Worked out on every access from BaseVm.DatabasePath, so if that path changes, later
            ' loads and saves follow the new folder.
            Return Path.Combine(Path.GetDirectoryName(BaseVm.DatabasePath), "FormAlignment.txt")
        End Get
    End Property

    ''' <summary>Loads the saved alignments.</summary>
    Public Sub FormAlignmentList()
        ' Clearing first makes a reload drop forms no longer in the file, and a missing file
        ' leaves the list empty rather than holding old entries.
        Alignments.Clear()
        If Not File.Exists(AlignmentFile) Then Return
        For Each line In File.ReadAllLines(AlignmentFile)
            Dim parts = line.Split(";"c)
            ' Lines with fewer than four fields are skipped, and a line with more is kept whole.
            ' For "1096;120;-60;0" the key is "1096". A later line with the same form name
            ' replaces an earlier one.
            If parts.Length >= 4 Then Alignments(parts(0)) = line
        Next
    End Sub

    ''' <summary>"form;line;column;form2" for the form, or "" when none is saved.</summary>
    Public Function DisplayAlignment(ByVal formName As String) As String
        Dim value As String = Nothing
        ' Reads memory only, so until FormAlignmentList has run, or an update was made for this
        ' form, the result is "" even when the file holds the form.
        Return If(Alignments.TryGetValue(formName, value), value, String.Empty)
    End Function

    Public Sub UpdateAlignment(ByVal formName As String, ByVal lineUpDown As String, ByVal leftRight As String, ByVal form2 As String)
        ' A form name or value containing ";" would read back as extra fields, shifting every
        ' field after it.
        Alignments(formName) = String.Join(";", formName, lineUpDown, leftRight, form2)
        ' The whole file is rewritten from memory. FormAlignmentList must run first, or saved
        ' forms that were never loaded are lost. Lines skipped on load are not written back.
        File.WriteAllLines(AlignmentFile, Alignments.Values)
    End Sub

    ''' <summary>Deletes the PDFs left in the program's Temp folder (beside the database).</summary>
    Public Sub RemoveTempPdf()
        ' A missing Temp folder means there is nothing to delete. Only *.pdf files directly in the
        ' folder are touched, not those in subfolders.
        If Not Directory.Exists(MdiHostVm.TempFolder) Then Return
        For Each f In Directory.GetFiles(MdiHostVm.TempFolder, "*.pdf")
            Try
                ' An IOException, such as a PDF still held open, is ignored so the remaining files
                ' are still tried, and that file stays for a later call. Other exceptions are not
                ' caught.
                File.Delete(f)
            Catch ex As IOException
            End Try
        Next
    End Sub
End Class
