' Stand-in for NCCommonLib.NCCommon: shared helpers of the screens (function keys, closing a screen,
' string and number helpers, starting programs, compacting the data file).
' The Excel and report helpers are further parts of this class (NCCommon.Excel.vb, NCCommon.Report.vb).

Namespace NCCommonLib

    Partial Public NotInheritable Class NCCommon

        Private Sub New()
        End Sub

    #Region "Function keys and closing"

        ''' <summary>
        ''' F1..F12 click the button passed in that position (b1 for F1 ... b12 for F12); a position left
        ''' Nothing, or a disabled or hidden button, does nothing.
        ''' </summary>
        Public Shared Sub functionKey_ButtonClick(ByVal e As KeyEventArgs,
                                                  Optional ByVal b1 As Button = Nothing, Optional ByVal b2 As Button = Nothing,
                                                  Optional ByVal b3 As Button = Nothing, Optional ByVal b4 As Button = Nothing,
                                                  Optional ByVal b5 As Button = Nothing, Optional ByVal b6 As Button = Nothing,
                                                  Optional ByVal b7 As Button = Nothing, Optional ByVal b8 As Button = Nothing,
                                                  Optional ByVal b9 As Button = Nothing, Optional ByVal b10 As Button = Nothing,
                                                  Optional ByVal b11 As Button = Nothing, Optional ByVal b12 As Button = Nothing)
            If e Is Nothing OrElse e.Modifiers <> Keys.None Then
                Exit Sub
            End If
            If e.KeyCode < Keys.F1 OrElse e.KeyCode > Keys.F12 Then
                Exit Sub
            End If
            Dim buttons() As Button = {b1, b2, b3, b4, b5, b6, b7, b8, b9, b10, b11, b12}
            Dim target As Button = buttons(e.KeyCode - Keys.F1)
            If target Is Nothing OrElse Not target.Enabled OrElse Not target.Visible Then
                Exit Sub
            End If
            e.Handled = True
            target.Focus()
            target.PerformClick()
        End Sub

        ''' <summary>Closes the open screens of the given form type.</summary>
        Public Shared Sub ToolStripMenuItem_Click(ByVal formType As Type, ByVal e As EventArgs)
            Dim targets As New List(Of Form)
            For Each f As Form In Application.OpenForms
                If f.GetType() Is formType Then
                    targets.Add(f)
                End If
            Next
            For Each f As Form In targets
                f.Close()
            Next
        End Sub

    #End Region

    #Region "Strings and numbers"

        ''' <summary>The last length characters of value (all of it when shorter).</summary>
        Public Shared Function Right(ByVal value As String, ByVal length As Integer) As String
            If String.IsNullOrEmpty(value) OrElse length <= 0 Then
                Return String.Empty
            End If
            If length >= value.Length Then
                Return value
            End If
            Return value.Substring(value.Length - length)
        End Function

        ''' <summary>The first length characters of value (all of it when shorter).</summary>
        Public Shared Function Left(ByVal value As String, ByVal length As Integer) As String
            If String.IsNullOrEmpty(value) OrElse length <= 0 Then
                Return String.Empty
            End If
            If length >= value.Length Then
                Return value
            End If
            Return value.Substring(0, length)
        End Function

        ''' <summary>length characters of value from the 1-based position start.</summary>
        Public Shared Function Mid(ByVal value As String, ByVal start As Integer, ByVal length As Integer) As String
            If String.IsNullOrEmpty(value) OrElse start < 1 OrElse start > value.Length OrElse length <= 0 Then
                Return String.Empty
            End If
            Return value.Substring(start - 1, Math.Min(length, value.Length - start + 1))
        End Function

        ''' <summary>True when value is a number (signs, decimal point and thousands separators allowed).</summary>
        Public Shared Function IsNumeric(ByVal value As String) As Boolean
            Dim d As Double
            If String.IsNullOrEmpty(value) Then
                Return False
            End If
            Return Double.TryParse(value, NumberStyles.Float Or NumberStyles.AllowThousands, CultureInfo.CurrentCulture, d)
        End Function

        ''' <summary>
        ''' Rounds value to digits decimal places. mode "UKIN" rounds half up (away from zero);
        ''' defaultValue is used when value is not a number.
        ''' </summary>
        Public Shared Function Marume(ByVal mode As String, ByVal defaultValue As String, ByVal value As String, ByVal digits As Integer) As Decimal
            Dim number As Decimal
            If Not Decimal.TryParse(value, NumberStyles.Float Or NumberStyles.AllowThousands, CultureInfo.CurrentCulture, number) Then
                number = Decimal.Parse(defaultValue, CultureInfo.CurrentCulture)
            End If
            Select Case UCase(mode)
                Case "UKIN"
                    Return Math.Round(number, digits, MidpointRounding.AwayFromZero)
                Case Else
                    Throw New ArgumentException("Unknown rounding mode: " & mode, "mode")
            End Select
        End Function

        ''' <summary>True when name can be used as a file name (none of \ / : , ; * ? " &lt; &gt; |).</summary>
        Public Shared Function ValidFileName(ByVal name As String) As Boolean
            If String.IsNullOrEmpty(name) Then
                Return False
            End If
            Return name.IndexOfAny("\/:,;*?""<>|".ToCharArray()) < 0 AndAlso name.IndexOfAny(Path.GetInvalidFileNameChars()) < 0
        End Function

    #End Region

    #Region "Kana reading"

        Private Shared ReadOnly _kanaTargets As New Dictionary(Of Control, Control)

        ''' <summary>
        ''' While source has the focus, the kana typed into it is copied to target as half-width
        ''' katakana (the reading of a name, kept once the name is converted to kanji).
        ''' </summary>
        Public Shared Sub KanaHenkan(ByVal source As Control, ByVal target As Control)
            If source Is Nothing OrElse target Is Nothing Then
                Exit Sub
            End If
            If Not _kanaTargets.ContainsKey(source) Then
                AddHandler source.TextChanged, AddressOf KanaSource_TextChanged
                AddHandler source.Leave, AddressOf KanaSource_Leave
            End If
            _kanaTargets(source) = target
        End Sub

        Private Shared Sub KanaSource_TextChanged(ByVal sender As Object, ByVal e As EventArgs)
            Dim source As Control = CType(sender, Control)
            Dim target As Control = Nothing
            If Not _kanaTargets.TryGetValue(source, target) Then
                Exit Sub
            End If
            Dim reading As String = ToHalfKatakana(source.Text)
            If reading IsNot Nothing AndAlso source.Text.Length > 0 Then
                target.Text = reading
            End If
        End Sub

        Private Shared Sub KanaSource_Leave(ByVal sender As Object, ByVal e As EventArgs)
            Dim source As Control = CType(sender, Control)
            RemoveHandler source.TextChanged, AddressOf KanaSource_TextChanged
            RemoveHandler source.Leave, AddressOf KanaSource_Leave
            _kanaTargets.Remove(source)
        End Sub

        Private Const FullKatakana As String = "アイウエオカキクケコサシスセソタチツテトナニヌネノハヒフヘホマミムメモヤユヨラリルレロワヲンァィゥェォャュョッー"
        Private Const HalfKatakana As String = "ｱｲｳｴｵｶｷｸｹｺｻｼｽｾｿﾀﾁﾂﾃﾄﾅﾆﾇﾈﾉﾊﾋﾌﾍﾎﾏﾐﾑﾒﾓﾔﾕﾖﾗﾘﾙﾚﾛﾜｦﾝｧｨｩｪｫｬｭｮｯｰ"
        Private Const Voiced As String = "ガギグゲゴザジズゼゾダヂヅデドバビブベボヴ"
        Private Const VoicedBase As String = "カキクケコサシスセソタチツテトハヒフヘホウ"
        Private Const SemiVoiced As String = "パピプペポ"
        Private Const SemiVoicedBase As String = "ハヒフヘホ"

        ''' <summary>
        ''' text as half-width katakana when it is all kana (hiragana, katakana, long mark, spaces);
        ''' Nothing when it holds anything else.
        ''' </summary>
        Private Shared Function ToHalfKatakana(ByVal text As String) As String
            Dim sb As New System.Text.StringBuilder
            For Each c As Char In text
                Dim k As Char = c
                If k >= "ぁ"c AndAlso k <= "ゖ"c Then
                    k = ChrW(AscW(k) + &H60)
                End If
                Dim i As Integer
                If k = " "c OrElse k = "　"c Then
                    sb.Append(" "c)
                ElseIf (k >= "ｦ"c AndAlso k <= "ﾟ"c) Then
                    sb.Append(k)
                ElseIf FullKatakana.IndexOf(k) >= 0 Then
                    sb.Append(HalfKatakana(FullKatakana.IndexOf(k)))
                ElseIf Voiced.IndexOf(k) >= 0 Then
                    i = Voiced.IndexOf(k)
                    sb.Append(HalfKatakana(FullKatakana.IndexOf(VoicedBase(i)))).Append("ﾞ"c)
                ElseIf SemiVoiced.IndexOf(k) >= 0 Then
                    i = SemiVoiced.IndexOf(k)
                    sb.Append(HalfKatakana(FullKatakana.IndexOf(SemiVoicedBase(i)))).Append("ﾟ"c)
                Else
                    Return Nothing
                End If
            Next
            Return sb.ToString()
        End Function

    #End Region

    #Region "Menus, programs and the data file"

        ''' <summary>
        ''' Enables every item of a right-click menu; section names the menu's part of the screen
        ''' (every section enables all its items).
        ''' </summary>
        Public Shared Sub SetRightClickMenuEnabled(ByVal menu As ContextMenuStrip, ByVal section As String)
            If menu Is Nothing Then
                Exit Sub
            End If
            For Each item As ToolStripItem In menu.Items
                item.Enabled = True
            Next
        End Sub

        ''' <summary>
        ''' Starts a program (a "\" in its path is read as the folder separator); with waitForExit the
        ''' call returns when the program has ended.
        ''' </summary>
        Public Shared Sub ExecCommandLine(ByVal fileName As String, ByVal waitForExit As Boolean,
                                          ByVal arguments As String, ByVal workingDirectory As String, ByVal verb As String)
            Dim info As New ProcessStartInfo(ToLocalPath(fileName))
            info.UseShellExecute = False
            If Not String.IsNullOrEmpty(arguments) Then info.Arguments = arguments
            If Not String.IsNullOrEmpty(workingDirectory) Then info.WorkingDirectory = ToLocalPath(workingDirectory)
            If Not String.IsNullOrEmpty(verb) Then info.Verb = verb
            Using p As Process = Process.Start(info)
                If waitForExit AndAlso p IsNot Nothing Then
                    p.WaitForExit()
                End If
            End Using
        End Sub

        ''' <summary>
        ''' Compacts the data file (an SQLite database) in place with VACUUM. The file must exist;
        ''' a "\" in the path is read as the folder separator.
        ''' </summary>
        Public Shared Sub CompactDatabase(ByVal databasePath As String, ByVal password As String)
            Dim localPath As String = ToLocalPath(databasePath)
            If Not File.Exists(localPath) Then
                Throw New FileNotFoundException("Database file not found.", localPath)
            End If
            Dim connectionString As String = "Data Source=" & localPath & ";FailIfMissing=True"
            If Not String.IsNullOrEmpty(password) Then
                connectionString &= ";Password=" & password
            End If
            ' Mono.Data.Sqlite (the provider NC.Fx uses) is reached by name, so this library needs no
            ' reference of its own to it.
            Dim connectionType As Type = Type.GetType("Mono.Data.Sqlite.SqliteConnection, Mono.Data.Sqlite", True)
            Using cn As System.Data.Common.DbConnection = CType(Activator.CreateInstance(connectionType, connectionString), System.Data.Common.DbConnection)
                cn.Open()
                Using cmd As System.Data.Common.DbCommand = cn.CreateCommand()
                    cmd.CommandText = "VACUUM"
                    cmd.ExecuteNonQuery()
                End Using
            End Using
        End Sub

        Private Shared Function ToLocalPath(ByVal value As String) As String
            Return value.Replace("\"c, Path.DirectorySeparatorChar)
        End Function

    #End Region

    End Class

End Namespace
