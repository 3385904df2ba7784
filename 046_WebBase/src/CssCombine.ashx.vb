' Serves a theme's stylesheets as one CSS response, chosen by the "theme" query value, which is
' either a system theme name or a two-part "folder:guid" custom theme id. ProcessRequest validates
' that value and first asks SendFromCache whether a combined file for the current Theme.config
' timestamps already exists under ~/Temp; if so, that file is streamed and nothing is rebuilt.
' Otherwise it concatenates the system theme's .css files followed by the custom theme's, and
' fills %Key% placeholders from the .config files. The result goes to the response and a temporary
' file together, and the file is then renamed under LockObject to the name GetCacheFileName gives.
' Both paths derive that name from the same inputs, so they must stay in step.
Imports System.Web
Imports System.IO
Imports System.Text
Imports TCAdmin.SDK
Imports TCAdmin.SDK.Database

''' <summary>
''' IsReusable returns False, so each request gets its own instance; only the shared lock outlives a
''' request.
''' </summary>
Public Class CssCombine
    Implements System.Web.IHttpHandler

    ''' <summary>
    ''' Shared by all instances so two requests finishing the same theme do not both try to publish
    ''' a temp file under one cache name at the same moment.
    ''' </summary>
    Private Shared LockObject As New Object

    Public Sub ProcessRequest(ByVal context As HttpContext) Implements IHttpHandler.ProcessRequest
        Try
            context.Response.ContentType = "text/css"

            Dim requestedTheme As String = context.Request.QueryString("theme")
            ' Every colon-separated part must pass IsThemeSegment before any part reaches a path;
            ' "Default" has one part and "name:<guid>" has two. A missing value gives 400.
            If requestedTheme Is Nothing OrElse Not Array.TrueForAll(requestedTheme.Split(":"c), AddressOf IsThemeSegment) Then
                Throw New HttpException(400, "Invalid theme.")
            End If

            ' When a cache file matching this theme and its current Theme.config timestamps
            ' exists, SendFromCache has already written the body and cache headers, so nothing is
            ' rebuilt.
            If SendFromCache(context) Then
                Return
            End If

            Dim theme As String = context.Request.QueryString("theme")
            Dim themeFields As String() = theme.Split(":"c)

            Dim themeName As String = Nothing
            Dim themeConfig As XmlField = Nothing
            Dim systemThemeConfig As XmlField = Nothing

            Dim customThemeFolder As System.IO.DirectoryInfo = Nothing
            Dim customThemeVirtualPath As String = Nothing
            Dim systemThemeFolder As System.IO.DirectoryInfo = Nothing
            Dim systemThemeVirtualPath As String = Nothing

            ' Two parts mean a custom theme under ~/User_Themes/{part0}/{guid}; any other count
            ' treats the whole value as a system theme name under ~/App_Themes.
            If themeFields.Length = 2 Then
                ' New Guid parses and normalizes the second part; text that is not a GUID throws
                ' FormatException, which the outer Catch logs and rethrows.
                Dim themeConfigFile = context.Server.MapPath(String.Format("~/User_Themes/{0}/{1}/Theme.config", themeFields(0), New Guid(themeFields(1))))

                If File.Exists(themeConfigFile) Then
                    themeConfig = New XmlField
                    themeConfig.LoadFromFile(themeConfigFile)

                    ' The custom config names the system theme it builds on; a missing value or
                    ' one failing IsThemeSegment becomes Default, as in SendFromCache, so both
                    ' compute the same cache name.
                    themeName = CStr(themeConfig.GetValue("CustomTheme.SystemTheme", "Default"))

                    If Not IsThemeSegment(themeName) Then
                        themeName = "Default"
                    End If

                    ' The folders feed the file scan and the Theme.config timestamp; the
                    ' app-absolute URLs fill %CustomTheme.VirtualPath% and %Theme.VirtualPath%.
                    customThemeFolder = New System.IO.DirectoryInfo(Path.GetDirectoryName(themeConfigFile))
                    systemThemeFolder = New System.IO.DirectoryInfo(context.Server.MapPath(String.Format("~/App_Themes/{0}", themeName)))

                    Dim customThemeVirtualPathMapped As String = String.Format("~/User_Themes/{0}/{1}/", themeFields(0), New Guid(themeFields(1)))
                    Dim systemThemeVirtualPathMapped As String = String.Format("~/App_Themes/{0}/", themeName)

                    customThemeVirtualPath = VirtualPathUtility.ToAbsolute(customThemeVirtualPathMapped)
                    systemThemeVirtualPath = VirtualPathUtility.ToAbsolute(systemThemeVirtualPathMapped)
                Else
                    ' An unknown custom theme id falls back to the Default system theme with no
                    ' custom folder, so themeConfig stays Nothing and no overrides apply.
                    systemThemeFolder = New System.IO.DirectoryInfo(context.Server.MapPath("~/App_Themes/Default"))
                    themeName = "Default"

                    Dim systemThemeVirtualPathMapped As String = "~/App_Themes/Default/"
                    systemThemeVirtualPath = VirtualPathUtility.ToAbsolute(systemThemeVirtualPathMapped)
                End If
            Else
                ' For a plain system theme no virtual paths are set, so %Theme.VirtualPath% stays
                ' unreplaced in the output.
                themeName = theme
                systemThemeFolder = New System.IO.DirectoryInfo(context.Server.MapPath(String.Format("~/App_Themes/{0}", themeName)))
            End If

            ' Loaded once per request; image paths and sizes computed later are stored into this
            ' object and reused by every following .css file in the same response.
            Dim systemThemeConfigFile = System.Web.HttpContext.Current.Server.MapPath(String.Format("~/App_Themes/{0}/Theme.config", themeName))
            If File.Exists(systemThemeConfigFile) Then
                systemThemeConfig = New XmlField
                systemThemeConfig.LoadFromFile(systemThemeConfigFile)
            End If

            Dim themeDirectory As New DirectoryInfo(context.Server.MapPath(String.Format("~/App_Themes/{0}", themeName)))

            ' Starts at 1900-01-01 and is raised to the newest UTC write time seen; it becomes the
            ' Last-Modified header, not part of the cache name.
            Dim lastWriteTime As New DateTime(1900, 1, 1)
            ' A fresh GUID name keeps concurrent builds of the same theme from writing into one
            ' file; it is renamed or deleted at the end.
            Dim cacheFile As New FileInfo(context.Server.MapPath(String.Format("~/Temp/{0}.css.tmp", Guid.NewGuid.ToString)))

            ' Get most recent last-write time for all files (.css, .config etc.)
            If customThemeFolder IsNot Nothing Then
                ' Every custom file counts, configs and images included, so editing any of them
                ' moves Last-Modified forward.
                For Each themeFile As FileInfo In customThemeFolder.GetFiles("*", SearchOption.AllDirectories)
                    If themeFile.LastWriteTimeUtc > lastWriteTime Then
                        lastWriteTime = themeFile.LastWriteTimeUtc
                    End If
                Next
            End If

            ' System .css files come first and custom ones are appended after them, so custom
            ' rules appear later and win equal-specificity conflicts by normal cascade order.
            Dim files = themeDirectory.GetFiles("*.css", SearchOption.AllDirectories)

            If customThemeFolder IsNot Nothing Then
                For Each customFile As FileInfo In customThemeFolder.GetFiles("*.css", SearchOption.AllDirectories)
                    ' Grows the array by one slot per custom file and fills that last slot.
                    ReDim Preserve files(files.Length)
                    files(files.Length - 1) = customFile
                Next
            End If

            ' Read CSS file and concatenate
            Using cacheFileWriter As StreamWriter = cacheFile.CreateText()
                For Each cssFile As FileInfo In files
                    If (cssFile.LastWriteTimeUtc > lastWriteTime) Then
                        lastWriteTime = cssFile.LastWriteTimeUtc
                    End If

                    Dim buffer As New StringBuilder()
                    ' A banner with the file name marks where each section of the combined output
                    ' came from.
                    buffer.AppendFormat("/*********************************************************************/{0}", Environment.NewLine)
                    buffer.AppendFormat("/******************************** {0} ********************************/{1}", cssFile.Name, Environment.NewLine)
                    buffer.AppendFormat("/*********************************************************************/{0}", Environment.NewLine)
                    ' FileShare.ReadWrite lets a file be read while another process still holds it
                    ' open for writing.
                    Using fs As FileStream = File.Open(cssFile.FullName, FileMode.Open, FileAccess.Read, FileShare.ReadWrite)
                        Using sr As New StreamReader(fs)
                            buffer.Append(sr.ReadToEnd())
                            ' Removes every tab and carriage return from the whole buffer, banner
                            ' included; line feeds remain, so lines stay separate.
                            buffer.Replace(vbTab, String.Empty).Replace(vbCr, String.Empty)
                            sr.Close()
                        End Using
                        fs.Close()
                    End Using

                    ' Relative url() references are rewritten relative to the handler's URL. For
                    ' C:\site\App_Themes\Default\css\main.css the base is
                    ' ../../App_Themes/Default/css/, so url(img/a.png) becomes
                    ' url(../../App_Themes/Default/css/img/a.png). Files whose folder path lacks
                    ' App_Themes, such as those under User_Themes, are left unchanged.
                    If cssFile.DirectoryName.IndexOf("App_Themes") <> -1 Then
                        Dim baseDir As String = String.Format("../../{0}/", cssFile.DirectoryName.Substring(cssFile.DirectoryName.IndexOf("App_Themes")).Replace("\", "/"))

                        buffer.Replace("url(", String.Format("url({0}", baseDir))
                    End If

                    Dim fileName As String = Path.GetFileNameWithoutExtension(cssFile.Name)

                    ' A sheet X.css may have a companion X.config in the system theme folder; each
                    ' key K there fills %X.K% and %X.K.UrlEncoded%. Theme.css is skipped because
                    ' its values come from Theme.config below.
                    If fileName <> "Theme" Then
                        Dim baseConfigFile As New FileInfo(context.Server.MapPath(String.Format("~/App_Themes/{0}/{1}.config", themeName, fileName)))

                        If baseConfigFile.Exists Then
                            ' Read base config file
                            Dim baseConfig As New XmlField()
                            baseConfig.LoadFromFile(baseConfigFile.FullName)

                            For Each key As String In baseConfig.Keys
                                Dim fullKey = String.Format("{0}.{1}", fileName, key)

                                ' Without a custom config the system values are used directly;
                                ' with one, a key written as X.K in the custom config overrides
                                ' the system value.
                                If themeConfig Is Nothing Then
                                    ' Under Mono a leading # is removed before URL encoding, so
                                    ' "#ff0000" encodes as "ff0000"; the plain placeholder keeps
                                    ' the #.
                                    If Utility.IsMonoEnvironment() AndAlso CStr(baseConfig(key)).StartsWith("#") Then
                                        buffer.Replace(String.Format("%{0}.UrlEncoded%", fullKey), HttpUtility.UrlEncode(CStr(baseConfig(key)).Substring(1)))
                                        buffer.Replace(String.Format("%{0}%", fullKey), CStr(baseConfig(key)))
                                    Else
                                        buffer.Replace(String.Format("%{0}.UrlEncoded%", fullKey), HttpUtility.UrlEncode(CStr(baseConfig(key))))
                                        buffer.Replace(String.Format("%{0}%", fullKey), CStr(baseConfig(key)))
                                    End If
                                Else
                                    If Utility.IsMonoEnvironment() AndAlso CStr(themeConfig.GetValue(fullKey, baseConfig(key))).StartsWith("#") Then
                                        buffer.Replace(String.Format("%{0}.UrlEncoded%", fullKey), HttpUtility.UrlEncode(CStr(themeConfig.GetValue(fullKey, baseConfig(key))).Substring(1)))
                                        buffer.Replace(String.Format("%{0}%", fullKey), CStr(themeConfig.GetValue(fullKey, baseConfig(key))))
                                    Else
                                        buffer.Replace(String.Format("%{0}.UrlEncoded%", fullKey), HttpUtility.UrlEncode(CStr(themeConfig.GetValue(fullKey, baseConfig(key)))))
                                        buffer.Replace(String.Format("%{0}%", fullKey), CStr(themeConfig.GetValue(fullKey, baseConfig(key))))
                                    End If
                                End If
                            Next
                        End If
                    End If

                    ' Filled with the raw query value encoded, so "a:b" becomes "a%3ab".
                    buffer.Replace("%Theme.UrlEncoded%", HttpUtility.UrlEncode(theme))

                    ' Theme.config keys K fill %Theme.K% and %Theme.K.UrlEncoded%; this block,
                    ' including the VirtualPath placeholders and the Mono step, runs only when the
                    ' system theme has a Theme.config.
                    If systemThemeConfig IsNot Nothing Then
                        For Each key As String In systemThemeConfig.Keys
                            Dim fileKey = key
                            Dim fileValue As String = Nothing
                            Dim isCustom = False

                            ' Keys ending in .Format, .VirtualPath, .RealPath, .CalculatedWidth or
                            ' .CalculatedHeight are companions of another key, so they are not
                            ' processed as values of their own.
                            If fileKey.EndsWith(".Format") = False And fileKey.EndsWith(".VirtualPath") = False And fileKey.EndsWith(".RealPath") = False And fileKey.EndsWith(".CalculatedWidth") = False And fileKey.EndsWith(".CalculatedHeight") = False Then
                                Dim keyFormat As String = Nothing
                                Dim fullKey = String.Format("Theme.{0}", fileKey)

                                If themeConfig Is Nothing Then
                                    keyFormat = CStr(systemThemeConfig(fileKey & ".Format"))
                                    fileValue = CStr(systemThemeConfig(fileKey))
                                Else
                                    ' A custom override is looked up as Theme.K and
                                    ' Theme.K.Format, falling back to the system K. isCustom
                                    ' records that the custom config itself supplies the value,
                                    ' which later picks the folder an image is resolved in.
                                    keyFormat = CStr(themeConfig.GetValue(fullKey & ".Format", systemThemeConfig(fileKey & ".Format")))
                                    fileValue = CStr(themeConfig.GetValue(fullKey, systemThemeConfig(fileKey)))

                                    If themeConfig.GetValue(fullKey) IsNot Nothing Then
                                        isCustom = True
                                    End If
                                End If

                                ' With no format the value is used as is; a format such as
                                ' url({0}) wraps it.
                                If keyFormat Is Nothing Then
                                    keyFormat = "{0}"
                                End If

                                ' Values ending in an image extension, in any letter case, are
                                ' turned into paths and measured; other values go straight to
                                ' formatting.
                                If fileValue IsNot Nothing AndAlso (fileValue.EndsWith(".jpg", StringComparison.InvariantCultureIgnoreCase) Or fileValue.EndsWith(".png", StringComparison.InvariantCultureIgnoreCase) Or fileValue.EndsWith(".gif", StringComparison.InvariantCultureIgnoreCase) Or fileValue.EndsWith(".bmp", StringComparison.InvariantCultureIgnoreCase) Or fileValue.EndsWith(".ico", StringComparison.InvariantCultureIgnoreCase)) Then
                                    Dim fileKeyVirtual = fileKey & ".VirtualPath"
                                    Dim fileKeyReal = fileKey & ".RealPath"
                                    Dim fileKeyCalcWidth = fileKey & ".CalculatedWidth"
                                    Dim fileKeyCalcHeight = fileKey & ".CalculatedHeight"

                                    Dim fileValueReal As String = Nothing
                                    Dim fileValueWidth As Integer = 0
                                    Dim fileValueHeight As Integer = 0

                                    ' A custom image resolves in the custom theme folder, a system
                                    ' image in the system theme folder. Paths and sizes are stored
                                    ' into the config object only when absent, so later .css files
                                    ' in this response reuse them instead of opening the image
                                    ' again.
                                    If isCustom Then
                                        If themeConfig.GetValue(fileKeyVirtual) Is Nothing Then
                                            themeConfig.SetValue(fileKeyVirtual, VirtualPathUtility.ToAbsolute(String.Format("~/User_Themes/{0}/{1}/{2}", themeFields(0), themeFields(1), fileValue)))
                                        End If

                                        If themeConfig.GetValue(fileKeyReal) Is Nothing Then
                                            themeConfig.SetValue(fileKeyReal, context.Server.MapPath(String.Format("~/User_Themes/{0}/{1}/{2}", themeFields(0), themeFields(1), fileValue)))
                                        End If

                                        fileValue = CStr(themeConfig.GetValue(fileKeyVirtual))
                                        fileValueReal = CStr(themeConfig.GetValue(fileKeyReal))

                                        ' Calculate Width/Height
                                        If themeConfig.GetValue(fileKeyCalcWidth) Is Nothing And System.IO.File.Exists(fileValueReal) Then
                                            Try
                                                Using themeImage As System.Drawing.Image = System.Drawing.Image.FromFile(fileValueReal)
                                                    themeConfig.SetValue(fileKeyCalcWidth, themeImage.Width)
                                                    themeConfig.SetValue(fileKeyCalcHeight, themeImage.Height)
                                                End Using
                                            Catch ex As Exception
                                                LogManager.WriteError(New Exception(String.Format("Error loading image: {0}", fileValueReal)))
                                                LogManager.WriteError(ex)
                                            End Try
                                        End If

                                        ' CInt of a missing entry gives 0, so an absent or
                                        ' unreadable image yields 0 by 0 placeholders instead of
                                        ' an error.
                                        fileValueWidth = CInt(themeConfig.GetValue(fileKeyCalcWidth))
                                        fileValueHeight = CInt(themeConfig.GetValue(fileKeyCalcHeight))
                                    Else
                                        If systemThemeConfig.GetValue(fileKeyVirtual) Is Nothing Then
                                            systemThemeConfig.SetValue(fileKeyVirtual, VirtualPathUtility.ToAbsolute(String.Format("~/App_Themes/{0}/{1}", themeName, fileValue)))
                                        End If

                                        If systemThemeConfig.GetValue(fileKeyReal) Is Nothing Then
                                            systemThemeConfig.SetValue(fileKeyReal, context.Server.MapPath(String.Format("~/App_Themes/{0}/{1}", themeName, fileValue)))
                                        End If

                                        fileValue = CStr(systemThemeConfig.GetValue(fileKeyVirtual))
                                        fileValueReal = CStr(systemThemeConfig.GetValue(fileKeyReal))

                                        ' Calculate Width/Height
                                        If systemThemeConfig.GetValue(fileKeyCalcWidth) Is Nothing Then
                                            Try
                                                Using themeImage As System.Drawing.Image = System.Drawing.Image.FromFile(fileValueReal)
                                                    systemThemeConfig.SetValue(fileKeyCalcWidth, themeImage.Width)
                                                    systemThemeConfig.SetValue(fileKeyCalcHeight, themeImage.Height)
                                                End Using
                                            Catch ex As Exception
                                                LogManager.WriteError(New Exception(String.Format("Error loading image: {0}", fileValueReal)))
                                                LogManager.WriteError(ex)
                                            End Try
                                        End If

                                        fileValueWidth = CInt(systemThemeConfig.GetValue(fileKeyCalcWidth))
                                        fileValueHeight = CInt(systemThemeConfig.GetValue(fileKeyCalcHeight))
                                    End If

                                    ' Only the size placeholders are filled here; the image's own
                                    ' placeholder gets its virtual path after formatting below.
                                    buffer.Replace(String.Format("%Theme.{0}%", fileKeyCalcWidth), CStr(fileValueWidth))
                                    buffer.Replace(String.Format("%Theme.{0}%", fileKeyCalcHeight), CStr(fileValueHeight))
                                End If

                                ' Example: K = Logo with value logo.png and format url({0}) in
                                ' system theme Default at the site root gives
                                ' url(/App_Themes/Default/logo.png) for %Theme.Logo%.
                                fileValue = String.Format(keyFormat, fileValue)

                                ' Same Mono rule as above: the # is dropped only from the
                                ' URL-encoded form.
                                If Utility.IsMonoEnvironment() AndAlso fileValue.StartsWith("#") Then
                                    buffer.Replace(String.Format("%{0}.UrlEncoded%", fullKey), HttpUtility.UrlEncode(fileValue.Substring(1)))
                                Else
                                    buffer.Replace(String.Format("%{0}.UrlEncoded%", fullKey), HttpUtility.UrlEncode(fileValue))
                                End If

                                buffer.Replace(String.Format("%{0}%", fullKey), fileValue)
                            End If
                        Next

                        If customThemeVirtualPath IsNot Nothing Then
                            buffer.Replace("%CustomTheme.VirtualPath%", customThemeVirtualPath)
                        End If

                        If systemThemeVirtualPath IsNot Nothing Then
                            buffer.Replace("%Theme.VirtualPath%", systemThemeVirtualPath)
                        End If

                        ' Under Mono an encoded # directly after fromcolor= is removed from the
                        ' output.
                        If Utility.IsMonoEnvironment() Then
                            buffer.Replace("fromcolor=%23", "fromcolor=")
                        End If
                    End If

                    ' The same text goes to the client and the temp file; flushing after each file
                    ' keeps the temp file in step with what was sent.
                    Dim fileContents As String = buffer.ToString()
                    context.Response.Write(fileContents)
                    cacheFileWriter.Write(fileContents)
                    cacheFileWriter.Flush()
                Next

                cacheFileWriter.Close()
            End Using

            ' The name must use exactly the timestamps SendFromCache reads: the custom
            ' Theme.config when one was loaded and the system Theme.config, whichever is newer.
            ' Style sheets and images do not affect the name.
            SyncLock LockObject
                ' Named from the two Theme.config timestamps, the same way SendFromCache looks it up.
                Dim cacheWriteTime As New DateTime(1900, 1, 1)
                If themeConfig IsNot Nothing Then
                    cacheWriteTime = File.GetLastWriteTimeUtc(Path.Combine(customThemeFolder.FullName, "Theme.config"))
                End If
                ' A missing system Theme.config reports 1601-01-01 UTC, as FileInfo does in
                ' SendFromCache, so both sides keep the same value.
                If File.GetLastWriteTimeUtc(systemThemeConfigFile) > cacheWriteTime Then
                    cacheWriteTime = File.GetLastWriteTimeUtc(systemThemeConfigFile)
                End If
                Dim cacheFileName As String = GetCacheFileName(context, theme, cacheWriteTime)

                ' If another request already published this name, the new copy is discarded;
                ' otherwise it is moved into place, so a cache file appears only once fully
                ' written.
                If File.Exists(cacheFileName) Then
                    cacheFile.Delete()
                Else
                    cacheFile.MoveTo(cacheFileName)
                End If
            End SyncLock

            ' Under Mono, Last-Modified is passed as local time and the expiry as local Now;
            ' elsewhere the UTC write time and a UTC expiry are passed. Either way clients may
            ' reuse the sheet for seven days.
            If Utility.IsMonoEnvironment() Then
                context.Response.Cache.SetLastModified(lastWriteTime.ToLocalTime)
                context.Response.Cache.SetExpires(Now.AddDays(7))
            Else
                context.Response.Cache.SetLastModified(lastWriteTime)
                context.Response.Cache.SetExpires(Now.AddDays(7).ToUniversalTime)
            End If
        Catch ex As Exception
            ' Logged and rethrown so the request still fails visibly.
            LogManager.WriteError(ex)

            Throw
        End Try
    End Sub

    Public ReadOnly Property IsReusable() As Boolean Implements IHttpHandler.IsReusable
        Get
            Return False
        End Get
    End Property

    ''' <summary>
    ''' Computes the cache name from the same inputs as ProcessRequest and, if that file exists,
    ''' sets cache headers and streams it. Returns False when no file matches, leaving the response
    ''' untouched.
    ''' </summary>
    Private Function SendFromCache(ByVal context As HttpContext) As Boolean
        Dim theme As String = context.Request.QueryString("theme")
        Dim themeFields As String() = theme.Split(":"c)

        Dim themeConfigCustomFile As FileInfo
        Dim themeConfigSystemFile As FileInfo = Nothing
        Dim themeConfigSystemName As String
        Dim lastWriteTime As New DateTime(1900, 1, 1)

        If themeFields.Length = 2 Then
            ' Get config theme
            themeConfigCustomFile = Nothing

            ' The second part is used as given in the query rather than parsed as a GUID.
            themeConfigCustomFile = New FileInfo(context.Server.MapPath(String.Format("~/User_Themes/{0}/{1}/Theme.config", themeFields(0), themeFields(1))))

            If themeConfigCustomFile.Exists Then
                Dim xmlFieldCustom As New XmlField()
                xmlFieldCustom.LoadFromFile(themeConfigCustomFile.FullName)

                ' No default is given; a missing entry is Nothing, which fails IsThemeSegment and
                ' so also becomes Default.
                themeConfigSystemName = CStr(xmlFieldCustom("CustomTheme.SystemTheme"))

                If Not IsThemeSegment(themeConfigSystemName) Then
                    themeConfigSystemName = "Default"
                End If

                themeConfigSystemFile = New FileInfo(context.Server.MapPath(String.Format("~/App_Themes/{0}/Theme.config", themeConfigSystemName)))

                ' Starts from the custom Theme.config time and is raised below to the system one
                ' if newer. A missing system file reports 1601-01-01 UTC, so the 1900 start value
                ' is kept then.
                lastWriteTime = themeConfigCustomFile.LastWriteTimeUtc
            Else
                themeConfigSystemFile = New FileInfo(context.Server.MapPath("~/App_Themes/Default/Theme.config"))
            End If
        Else
            themeConfigSystemFile = New FileInfo(context.Server.MapPath(String.Format("~/App_Themes/{0}/Theme.config", theme)))
        End If

        If themeConfigSystemFile.LastWriteTimeUtc > lastWriteTime Then
            lastWriteTime = themeConfigSystemFile.LastWriteTimeUtc
        End If

        Dim cacheFile As New FileInfo(GetCacheFileName(context, theme, lastWriteTime))

        If cacheFile.Exists Then
            If Utility.IsMonoEnvironment() Then
                context.Response.Cache.SetLastModified(lastWriteTime.ToLocalTime)
                context.Response.Cache.SetExpires(Now.AddDays(7))
            Else
                context.Response.Cache.SetLastModified(lastWriteTime)
                context.Response.Cache.SetExpires(Now.AddDays(7).ToUniversalTime)
            End If

            If Utility.IsMonoEnvironment() Then
                context.Response.Cache.SetLastModified(lastWriteTime.ToLocalTime)
                context.Response.Cache.SetExpires(Now.AddDays(7))
            Else
                context.Response.Cache.SetLastModified(lastWriteTime)
                context.Response.Cache.SetExpires(Now.AddDays(7).ToUniversalTime)
            End If

            ' Sends the stored combined sheet as the body; ContentType was already set by
            ' ProcessRequest.
            context.Response.WriteFile(cacheFile.FullName)

            Return True
        End If

        Return False
    End Function

    ''' <summary>
    ''' Accepts one plain name part: not empty, not . or .., no slash or backslash and no character
    ''' invalid in file names, so each segment names an entry directly inside the folder it is
    ''' joined to.
    ''' </summary>
    Private Shared Function IsThemeSegment(ByVal value As String) As Boolean
        Return Not String.IsNullOrEmpty(value) AndAlso value <> "." AndAlso value <> ".." AndAlso value.IndexOfAny(New Char() {"/"c, "\"c}) = -1 AndAlso value.IndexOfAny(Path.GetInvalidFileNameChars()) = -1
    End Function

    ''' <summary>
    ''' Colons become underscores and the timestamp is written with DateTime.ToBinary, which also
    ''' carries its kind. Any change to either Theme.config gives a new name, so older cache files
    ''' are simply no longer found.
    ''' </summary>
    Private Function GetCacheFileName(ByVal context As HttpContext, ByVal theme As String, ByVal lastWriteTime As DateTime) As String
        Return context.Server.MapPath(String.Format("~/Temp/{0}_{1}.css", theme.Replace(":", "_"), lastWriteTime.ToBinary))
    End Function
End Class
