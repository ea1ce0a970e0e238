Imports LanraNix.TaxSoftware.ViewModel

''' <summary>
''' Confirms printing page 1 of Form 1094-C for the employer RecipId: it tells whether
''' the employer's 1094-C entries are saved. MsgResult is True when the user goes on.
''' </summary>
Public Class Print1094Cmsg
    Private ReadOnly _host As MdiHostVm

    ''' <summary>
    ''' Set this before the form loads, because Load reads it as the employer's FilerId. Val turns
    ''' it into a number: "12" gives 12, and empty or non-numeric text gives 0.
    ''' </summary>
    Public Property RecipId As String
    Public Property MsgResult As Boolean

    Public Sub New(ByVal host As MdiHostVm, ByVal filer As FilerVm)
        InitializeComponent()
        _host = host
    End Sub

    Private Sub Print1094Cmsg_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Any count above zero picks the saved-information message. Zero picks the warning that
        ' only the name, address and 1095-C count will print.
        Dim saved = CInt(DbUtils.ExecuteSqLiteScalar(BaseVm.ConnectionString, "SELECT COUNT(*) FROM IrsFormData1094C WHERE FilerId = @FilerId;",
                         New System.Data.SQLite.SQLiteParameter() {New System.Data.SQLite.SQLiteParameter("@FilerId", Val(RecipId))}))
        If saved > 0 Then
            lblMessage.Text = "Page 1 of Form 1094-C prints the employer's Parts I and II as saved in its 1094-C information. Print it now?"
        Else
            lblMessage.Text = "No 1094-C information is saved for this employer: page 1 of Form 1094-C will print with the employer's name, address and the number of Forms 1095-C only. Print it anyway?"
        End If
    End Sub

    Private Sub cmdYes_Click(sender As Object, e As EventArgs) Handles cmdYes.Click
        ' Both results are set, so a caller may read either MsgResult or DialogResult. Setting
        ' DialogResult closes the dialog when it is shown modally.
        MsgResult = True
        DialogResult = DialogResult.OK
    End Sub

    Private Sub cmdNo_Click(sender As Object, e As EventArgs) Handles cmdNo.Click
        MsgResult = False
        DialogResult = DialogResult.Cancel
    End Sub
End Class
