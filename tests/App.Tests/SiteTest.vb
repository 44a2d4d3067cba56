''' <summary>
''' A test of the running site. Afterwards it puts back what the page or the test changed in the
''' database: the accounts, the system settings and the ignored URLs. The site's tests run one at a
''' time (AssemblyInfo.vb), as they share the site and its data.
''' </summary>
Public MustInherit Class SiteTest
    Implements System.IDisposable

    Private ReadOnly _Users As System.Data.DataTable = Passwordstate.Database.Query("SELECT * FROM users")
    Private ReadOnly _Settings As System.Data.DataTable = Passwordstate.Database.Query("SELECT * FROM system_settings")
    Private ReadOnly _IgnoredURLs As System.Data.DataTable = Passwordstate.Database.Query("SELECT * FROM browser_extension_ignored_urls")

    ''' <summary>Changes a system-wide setting; a session started after it sees it.</summary>
    Protected Shared Sub SetSystemSetting(ByVal Column As String, ByVal Value As Object)
        Passwordstate.Database.Execute("UPDATE system_settings SET " & Column & " = @Value", "Value", Value)
    End Sub

    Protected Shared Function UserValue(ByVal UserID As String, ByVal Column As String) As Object
        Return Passwordstate.Database.Scalar("SELECT " & Column & " FROM users WHERE user_id = @UserID", "UserID", UserID)
    End Function

    Public Sub Dispose() Implements System.IDisposable.Dispose
        For Each _Row As System.Data.DataRow In _Users.Rows
            Restore("UPDATE users SET {0} WHERE user_id = @user_id", _Row)
        Next
        Restore("UPDATE system_settings SET {0}", _Settings.Rows(0))
        Passwordstate.Database.Execute("DELETE FROM browser_extension_ignored_urls")
        For Each _Row As System.Data.DataRow In _IgnoredURLs.Rows
            Passwordstate.Database.Execute("INSERT INTO browser_extension_ignored_urls (setting_id, user_id, url, site_id, system_wide) VALUES (@setting_id, @user_id, @url, @site_id, @system_wide)", Values(_Row))
        Next
    End Sub

    Private Shared Sub Restore(ByVal Sql As String, ByVal Row As System.Data.DataRow)
        Dim _Columns As New List(Of String)
        For Each _Column As System.Data.DataColumn In Row.Table.Columns
            _Columns.Add(_Column.ColumnName & " = @" & _Column.ColumnName)
        Next
        Passwordstate.Database.Execute(String.Format(Sql, String.Join(", ", _Columns)), Values(Row))
    End Sub

    ' Each column as a parameter name and value, as Database takes them.
    Private Shared Function Values(ByVal Row As System.Data.DataRow) As Object()
        Dim _Values As New List(Of Object)
        For Each _Column As System.Data.DataColumn In Row.Table.Columns
            _Values.Add(_Column.ColumnName)
            _Values.Add(If(IsDBNull(Row(_Column)), Nothing, Row(_Column)))
        Next
        Return _Values.ToArray()
    End Function

End Class
