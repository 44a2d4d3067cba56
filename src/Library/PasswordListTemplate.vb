Namespace Passwordstate

    Public Class PasswordListTemplate

        ''' <summary>
        ''' Every password list template (PasswordListTemplateID, PasswordList, Description,
        ''' ImageFileName), ordered by name. Values is not used: the page passes {""}.
        ''' </summary>
        Public Shared Function QueryAllPasswordListTemplates(ByVal Values() As String) As System.Data.DataTable
            Return Database.Query("SELECT password_list_template_id AS ""PasswordListTemplateID"", password_list AS ""PasswordList"", description AS ""Description"", " &
                                  "image_file_name AS ""ImageFileName"" FROM password_list_templates ORDER BY password_list")
        End Function

    End Class

End Namespace
