Imports Microsoft.Win32

Module settings
    ''' <summary>
    ''' Reads two INI files, compares them, and then creates two new INI files, one containing every setting from both files, but commented out. The other containing only settings uniquely present in Dest file.
    ''' </summary>
    ''' <param name="SourceINIFile">Source file. For our purposes, it's the default file, PROVIDED BY CAT.</param>
    ''' <param name="DestINIFile">Destination file. This is the local file for the running CAT instance.</param>
    ''' <returns>Null</returns>
    Friend Function MergeINIFiles(ByVal SourceINIFile As String, ByVal DestINIFile As String)
        Dim srcDict As Dictionary(Of String, Collections.Specialized.NameValueCollection)
        Dim dstDict As Dictionary(Of String, Collections.Specialized.NameValueCollection)
        Dim RevisedSource As New Dictionary(Of String, Collections.Specialized.NameValueCollection)
        Dim RevisedDest As Dictionary(Of String, Collections.Specialized.NameValueCollection)

        'First, we need to check if both files already exist
        If Not IO.File.Exists(SourceINIFile) Then
            'we didn't find the file, file integrity error. we've already corrected, so let's just return
            Return Nothing
        Else
            ' Section keys are the full header lines with brackets, and ReadINI compares them
            ' ignoring case, so "[General]" in one file matches "[general]" in the other.
            srcDict = ReadINI(SourceINIFile)
            If Not IO.File.Exists(DestINIFile) Then
                'no local file to merge into, so just return
                Return Nothing
            Else
                'both files exist, do the merging here
                dstDict = ReadINI(DestINIFile)
                'a file that could not be read whole is not merged, so neither file is rewritten from part of it
                If srcDict Is Nothing Or dstDict Is Nothing Then Return Nothing

                RevisedDest = New Dictionary(Of String, Collections.Specialized.NameValueCollection)

                For Each Pair In srcDict
                    Try
                        'the source section always exists here; the destination one may not, see dstSection below
                        Dim tempStoreSrc As New Collections.Specialized.NameValueCollection
                        Dim tempStoreDst As New Collections.Specialized.NameValueCollection
                        'a section missing from the destination file counts as an empty one, so all its defaults are added
                        Dim dstSection = If(dstDict.ContainsKey(Pair.Key), dstDict(Pair.Key), New Collections.Specialized.NameValueCollection)

                        'For Each item in our source INI master file
                        For Each srcItem In Pair.Value
                            Dim ItemListing As String() = Pair.Value.GetValues(srcItem)

                            For Each srcValue In ItemListing
                                'we're going to write this line to our destination dictionary file as commented out
                                Dim IsComment As String = ""
                                ' Lines that are already comments ("#" or ";") keep their key. Settings get a
                                ' "#" prefix, so "Name=value" is written back to the default file
                                ' as "#Name=value".
                                If Not srcItem.StartsWith("#") And Not srcItem.StartsWith(";") Then
                                    IsComment = "#"
                                End If

                                tempStoreSrc.Add(IsComment & srcItem, srcValue)

                                'next, if the destination dictionary item doesnt exist in the source dictionary, add it to the final dictionary
                                ' A setting present with an empty value is not Nothing, so its default is not added.
                                If dstSection(srcItem) Is Nothing And Not srcItem.StartsWith("#") And Not srcItem.StartsWith(";") Then
                                    tempStoreDst.Add(srcItem, srcValue)
                                End If
                            Next
                        Next

                        'now, assign our small temp dictionary to the larger dictionary
                        RevisedSource.Add(Pair.Key, tempStoreSrc)

                        'this is tricky. For the destination dictionary, we copy the same section of the destination file, comments included
                        For Each secondaryDST In dstSection
                            Dim ItemListing As String() = dstSection.GetValues(secondaryDST)
                            For Each dstValue In ItemListing
                                ' Add appends rather than replaces, so a name seen more than
                                ' once ends up holding several values.
                                tempStoreDst.Add(secondaryDST, dstValue)
                            Next
                        Next

                        'now, assign our smaller dest dictionary to the larger dictionary
                        RevisedDest.Add(Pair.Key, tempStoreDst)

                    Catch ex As Exception
                        LogException(ex)
                        ' Returning here skips both WriteINI calls, so neither file is rewritten
                        ' after a failure.
                        Return Nothing
                    End Try
                Next

                'sections that only the destination file has are kept as they are
                For Each dstItem In dstDict
                    If Not srcDict.ContainsKey(dstItem.Key) Then RevisedDest.Add(dstItem.Key, dstItem.Value)
                Next

                'Finally, write both new INI files!
                WriteINI(SourceINIFile, RevisedSource)
                WriteINI(DestINIFile, RevisedDest)
            End If
        End If

        ' Every path returns Nothing; the only output is the rewritten files.
        Return Nothing
    End Function

    Friend Function ReadINI(ByVal Filename As String) As Dictionary(Of String, Collections.Specialized.NameValueCollection)
        ' Keys are compared ignoring case. A second header with the same text makes Add throw,
        ' which ends the read.
        Dim tempDict As New Dictionary(Of String, Collections.Specialized.NameValueCollection)(StringComparer.OrdinalIgnoreCase)

        Dim currentRead As String
        Dim tempSection As String = ""

        Try
            Using sr As New IO.StreamReader(Filename)
                Dim loadDict As New Collections.Specialized.NameValueCollection

                'in the ini file, we have 3 possible entries: comments, sections, and ini values.
                'we need to add sections as the key and have them contain 
                While Not sr.EndOfStream
                    currentRead = sr.ReadLine()
                    ' Header lines are stored whole, brackets included, and WriteINI writes them
                    ' back exactly as stored.
                    If currentRead.StartsWith("[") And currentRead.EndsWith("]") Then
                        'if not the first section, write the section to the dictionary
                        If tempSection <> "" Then
                            tempDict.Add(tempSection, loadDict)
                            loadDict = New Collections.Specialized.NameValueCollection
                        End If

                        tempSection = currentRead
                    ElseIf currentRead <> "" And Not currentRead.StartsWith("#") And Not currentRead.StartsWith(";") Then
                        'setting hook here for multi-listing command

                        Dim key As String = currentRead.Substring(0, currentRead.IndexOf("="))
                        ' The split is at the first "=", so "a=b=c" gives key "a" and value "b=c".
                        ' A setting line with no "=" makes Substring throw, which ends the read.
                        Dim value As String = currentRead.Substring(currentRead.IndexOf("=") + 1)
                        loadDict.Add(key, value)

                    ElseIf currentRead.StartsWith("#") Or currentRead.StartsWith(";") Then
                        ' A comment line is stored as both key and value, so WriteINI can tell it
                        ' apart by its leading "#".
                        Dim key As String = currentRead
                        Dim value As String = currentRead
                        loadDict.Add(key, value)
                    End If
                End While

                ' The last section has no header after it, so it is added here. A file with no
                ' header at all is stored under "".
                tempDict.Add(tempSection, loadDict)
            End Using
        Catch ex As Exception
            ' A read that fails part way returns Nothing, so no caller takes part of a file for all of it.
            CATLog("Error reading INI File: " & Filename, True)
            Return Nothing
        End Try
        Return tempDict

    End Function

    Friend Sub WriteINI(Filename As String, tempDict As Dictionary(Of String, Collections.Specialized.NameValueCollection))
        'writes INI file based on dictionary so far cool.

        Using sw As New IO.StreamWriter(Filename)
            For Each Item In tempDict
                sw.WriteLine(vbNewLine & Item.Key)
                For Each name In Item.Value
                    ' A comment line ("#" or ";") is stored with itself as its value, so just the line
                    ' is written. Any other name is written with each of its values.
                    If (name.StartsWith("#") Or name.StartsWith(";")) And Item.Value.GetValues(name)(0) = name Then
                        sw.WriteLine(name)
                    Else
                        Dim ItemListing As String() = Item.Value.GetValues(name)
                        For Each value In ItemListing
                            sw.WriteLine(String.Format("{0}={1}", name, value))
                        Next
                    End If
                Next
            Next
        End Using
    End Sub

    Friend Sub ReloadValues()
        If My.Settings.CS_StartWithWindows = True Then

            Using key As RegistryKey = My.Computer.Registry.CurrentUser.CreateSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Run", True)
                key.SetValue(Application.ProductName, Application.ExecutablePath, RegistryValueKind.String)
            End Using
        Else
            Try
                ' DeleteValue throws when no entry exists, so the empty Catch makes removing an
                ' absent entry do nothing.
                Using key As RegistryKey = My.Computer.Registry.CurrentUser.CreateSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Run", RegistryKeyPermissionCheck.Default)
                    key.DeleteValue(Application.ProductName)
                End Using
            Catch ex As Exception

            End Try
        End If

        ' Minutes become milliseconds: 5 gives 300000. A result below 1 makes the Interval setter
        ' throw.
        frmMain.tmrUpdateCheck.Interval = My.Settings.CS_UpdateCheckMinutes * 60000
        frmMain.tmrUpdateCheck.Enabled = My.Settings.CS_UpdateCheckEnabled

        frmMain.tmrHealthCheck.Interval = My.Settings.HealthCheckInterval * 60000
        frmMain.tmrHealthCheck.Enabled = My.Settings.HealthCheckEnabled


        ' Seconds become milliseconds: 10 gives 10000.
        frmMain.tmrPlayerListUpdate.Interval = My.Settings.CS_PlayerListRefreshInterval * 1000
        frmMain.tmrPlayerListUpdate.Enabled = My.Settings.CS_PlayerListRefreshEnabled

        frmMain.tmrPlayerChatUpdate.Interval = My.Settings.CS_PlayerChatRefreshInterval * 1000
        frmMain.tmrPlayerChatUpdate.Enabled = My.Settings.CS_PlayerChatRefreshEnabled

    End Sub

End Module
