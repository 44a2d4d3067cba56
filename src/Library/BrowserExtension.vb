Namespace Passwordstate

    ''' <summary>
    ''' The browser extension: who may use it, and each user's ignored URLs.
    ''' </summary>
    Public Class BrowserExtension

        ''' <summary>"True" when the user is allowed to use the browser extension, else "False".</summary>
        Public Shared Function QueryIfUserAllowedToUseExtension(ByVal UserID As String) As String
            Dim _Count As Long = Database.Scalar("SELECT count(*) FROM browser_extension_permissions WHERE user_id = @UserID", "UserID", UserID)
            Return (_Count > 0).ToString()
        End Function

        ''' <summary>The user's ignored URLs: SettingID, URL.</summary>
        Public Shared Function QueryIgnoredURLs(ByVal UserID As String) As System.Data.DataTable
            Return Database.Query("SELECT setting_id AS ""SettingID"", url AS ""URL"" FROM browser_extension_ignored_urls WHERE user_id = @UserID ORDER BY setting_id", "UserID", UserID)
        End Function

        ''' <summary>Adds a URL the extension ignores, with its site ID and whether it is system-wide.</summary>
        Public Shared Sub AddIgnoredURL(ByVal URL As String, ByVal UserID As String, ByVal SiteID As String, ByVal SystemWide As String)
            Database.Execute("INSERT INTO browser_extension_ignored_urls (user_id, url, site_id, system_wide) VALUES (@UserID, @URL, @SiteID, @SystemWide)",
                             "UserID", UserID, "URL", URL, "SiteID", CInt(SiteID), "SystemWide", CBool(SystemWide))
        End Sub

        Public Shared Sub DeleteIgnoredURL(ByVal SettingID As Integer, ByVal URL As String)
            Database.Execute("DELETE FROM browser_extension_ignored_urls WHERE setting_id = @SettingID AND url = @URL", "SettingID", SettingID, "URL", URL)
        End Sub

    End Class

    Public Class FeaturePermission

        ''' <summary>"True" when the user is granted the feature, else "False".</summary>
        Public Shared Function QueryFeaturesAccess(ByVal FeatureName As String, ByVal UserID As String) As String
            Dim _Count As Long = Database.Scalar("SELECT count(*) FROM feature_permissions WHERE feature_name = @FeatureName AND user_id = @UserID", "FeatureName", FeatureName, "UserID", UserID)
            Return (_Count > 0).ToString()
        End Function

    End Class

End Namespace
