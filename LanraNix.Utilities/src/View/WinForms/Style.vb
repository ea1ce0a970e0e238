Imports System.Drawing
Imports System.Windows.Forms

Namespace View.WinForms
    ''' <summary>
    ''' The program's colours for its forms and form controls: a light background for the form,
    ''' white entry boxes, and a grey background for boxes the user can't edit.
    ''' </summary>
    Public NotInheritable Class Style
        Public Shared ReadOnly FormBackColor As Color = Color.FromArgb(240, 244, 250)
        Public Shared ReadOnly EntryBackColor As Color = Color.White
        Public Shared ReadOnly ReadOnlyBackColor As Color = Color.FromArgb(230, 230, 230)

        Private Sub New()
        End Sub

        Public Shared Sub ChangeFormColors(ByVal c As Control)
            c.BackColor = FormBackColor
        End Sub

        ''' <summary>Colours every entry box inside c, at any depth, by whether it can be edited.</summary>
        Public Shared Sub ChangeControlColors(ByVal c As Control)
            For Each child As Control In c.Controls
                Dim box = TryCast(child, TextBoxBase)
                If box IsNot Nothing Then
                    box.BackColor = If(box.ReadOnly, ReadOnlyBackColor, EntryBackColor)
                ElseIf TypeOf child Is ComboBox Then
                    child.BackColor = EntryBackColor
                End If
                ChangeControlColors(child)
            Next
        End Sub
    End Class
End Namespace
