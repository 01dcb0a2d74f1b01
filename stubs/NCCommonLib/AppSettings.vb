' Stand-in for NCCommonLib.AppSettings: the program's settings, kept as text in the XML file
' AppSettings.xml beside the program (one element per setting under <AppSettings>).

Namespace NCCommonLib

    <XmlRoot("AppSettings")>
    Public Class AppSettings

        Private Const FileName As String = "AppSettings.xml"

        Private Shared _instance As AppSettings

        ''' <summary>The settings in use; read from the file on first use.</summary>
        Public Shared ReadOnly Property Instance As AppSettings
            Get
                If _instance Is Nothing Then
                    LoadFromXmlFile()
                End If
                Return _instance
            End Get
        End Property

        ''' <summary>The settings file: AppSettings.xml in the program's folder.</summary>
        Public Shared ReadOnly Property FilePath As String
            Get
                Return Path.Combine(AppDomain.CurrentDomain.BaseDirectory, FileName)
            End Get
        End Property

        ''' <summary>Reads the settings file again; without a file every setting is Nothing.</summary>
        Public Shared Sub LoadFromXmlFile()
            Dim loaded As AppSettings = Nothing
            If File.Exists(FilePath) Then
                Using reader As New StreamReader(FilePath, System.Text.Encoding.UTF8)
                    loaded = CType(New XmlSerializer(GetType(AppSettings)).Deserialize(reader), AppSettings)
                End Using
            End If
            _instance = If(loaded, New AppSettings)
        End Sub

        ''' <summary>Writes the settings in use to the settings file.</summary>
        Public Shared Sub SaveToXmlFile()
            Using writer As New StreamWriter(FilePath, False, New System.Text.UTF8Encoding(False))
                Dim serializer As New XmlSerializer(GetType(AppSettings))
                serializer.Serialize(writer, Instance)
            End Using
        End Sub

        ' Mode chosen in Login: "0" general tournament, "1" own team only.
        Public Property ProcessMode As String
        Public Property MyTeam As String
        Public Property MyTeamNM As String
        Public Property GameStyle As String
        Public Property CompanyNMJP As String

        ' Screen behaviour.
        Public Property Header_Clear As String
        Public Property RequiredFieldBackColor As String
        Public Property SpreadSelectedColor As String
        Public Property spd03ColumnBackColor_odd As String
        Public Property spd03ColumnBackColor_even As String
        Public Property KaijyoTorokuSortOrder As String
        Public Property ShinpanTourokuSortOrder As String
        Public Property OtherTeamEditable As String
        Public Property Kiroku4GouPrintType As String
        Public Property TaikaiSokuhouButtonName As String
        Public Property Batting_Standard_Value As String
        Public Property Pitched_Standard_Value_01 As String
        Public Property Pitched_Standard_Value_02 As String

        ' Menu buttons enabled in own-team mode ("True"/"False").
        Public Property MyTeam_Button_Taikaimei_Enabled As String
        Public Property MyTeam_Button_Kaijyo_Enabled As String
        Public Property MyTeam_Button_SinpanKirokuin_Enabled As String
        Public Property MyTeam_Button_Team_PlayerEnabled As String
        Public Property MyTeam_Button_Todoufuken_Enabled As String
        Public Property MyTeam_Button_nkaisen_nshiai_Enabled As String
        Public Property MyTeam_Button_Kiroku_Enabled As String
        Public Property MyTeam_Button_DataBackup_Enabled As String
        Public Property MyTeam_Button_DataInitialize_Enabled As String
        Public Property MyTeam_Button_TotalRecord_Enabled As String
        Public Property MyTeam_Button_NewRecord_Enabled As String
        Public Property MyTeam_Button_Print_Enabled As String
        Public Property MyTeam_Button_Jyokyo_Enabled As String

        ' Help page of each screen (a file in the Help folder).
        Public Property HelpPOS_ScoreMenu As String
        Public Property HelpPOS_SBE001 As String
        Public Property HelpPOS_SBE002 As String
        Public Property HelpPOS_SBE003 As String
        Public Property HelpPOS_SBE005 As String
        Public Property HelpPOS_SBE006 As String
        Public Property HelpPOS_SBE008 As String
        Public Property HelpPOS_SBE009 As String
        Public Property HelpPOS_SBE010 As String
        Public Property HelpPOS_SBR001 As String
        Public Property HelpPOS_SBR002 As String
        Public Property HelpPOS_SBR003 As String
        Public Property HelpPOS_SBR015 As String
        Public Property HelpPOS_SBR018 As String
        Public Property HelpPOS_SBB008 As String
        Public Property HelpPOS_SBB009 As String
        Public Property HelpPOS_SBV001 As String
        Public Property HelpPOS_Excel_Import_Export_Team As String
        Public Property HelpPOS_Excel_Import_Export_ShinpanKirokuin As String
        Public Property HelpPOS_Excel_Import_Export_Todoufuken As String
        Public Property HelpPOS_Excel_Import_Export_nkaisen As String
        Public Property HelpPOS_Excel_Import_Export_Player As String

    End Class

End Namespace
