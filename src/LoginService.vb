Imports System.Data.OleDb

''' <summary>
''' Thin wrapper over the DAO classes. It keeps no DAO or connection in fields: every method builds
''' its own DAO, makes one or more calls on it and disposes it before returning. Nothing here links
''' a Check_* result to the matching Modify_* call, so the caller decides whether and in what order
''' each schema change runs.
''' </summary>
Public Class LoginService
    Implements IDisposable


    ''' <summary>
    ''' Set to True by Dispose(Boolean) and read only there. None of the Friend methods look at it,
    ''' so a wrapper called after Dispose still builds and disposes its own DAO as usual.
    ''' </summary>
    Dim disposedValue As Boolean = False    ' 重複する呼び出しを検出するため

    ''' <summary>
    ''' Returns what Dao_TEAM.FillAll gives. The Finally block runs after that value is obtained, so
    ''' the DAO is disposed before the caller sees the table.
    ''' </summary>
    Friend Function FillAll_Team() As DataTable
        ' Dao_TEAM appears only in this method. Every other wrapper uses Dao_DBModify,
        ' Dao_SHIAI_JYOHO, Dao_SENSHU_SEISEKI, Dao_SENSHU or Dao_TAIKAIMEI.
        Dim daoTeam As Dao_TEAM = Nothing
        Try
            ' Created inside Try so that a failing constructor still reaches Finally. In that case
            ' daoTeam is still Nothing, which is why the Finally block checks it before calling
            ' Dispose.
            daoTeam = New Dao_TEAM()
            ' If FillAll throws, the exception leaves this method after Finally has disposed
            ' daoTeam. Nothing in this class catches it, so the caller sees the DAO's own
            ' exception.
            Return daoTeam.FillAll()
        Finally
            ' This reads as (daoTeam Is Nothing) = False, meaning "not Nothing". Every method
            ' below repeats the same guard for the same reason.
            If (daoTeam Is Nothing = False) Then daoTeam.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' One of many one-call wrappers. Each opens a new Dao_DBModify per call, so a run of
    ''' Check/Modify calls from the caller uses a separate DAO instance for every step.
    ''' </summary>
    Friend Function Check_Column_Sokuho() As DataTable
        ' Declared before Try so that Finally can see it. A variable declared inside the Try block
        ' would be out of scope in the Finally block.
        Dim daoUpdater As Dao_DBModify = Nothing
        Try
            daoUpdater = New Dao_DBModify()
            ' The DataTable is passed back exactly as the DAO built it. A DataTable keeps its rows
            ' in memory, so the caller can still read it after Finally has disposed daoUpdater.
            Return daoUpdater.Check_Column_Sokuho()
        Finally
            ' If Dispose throws while an exception from the DAO call is already leaving the
            ' method, the exception from Finally replaces the first one, and the caller sees only
            ' the Dispose failure.
            If (daoUpdater Is Nothing = False) Then daoUpdater.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' The Sokuho wrappers come in Senko and Koukou pairs for the suffixes Anda, Shissaku, Kachi,
    ''' Make and Wake. Each member of a pair calls its own DAO method, so a change to one does not
    ''' carry over to the other.
    ''' </summary>
    Friend Overloads Function Modify_Sokuho_Senko_Anda_SU() As Integer
        Dim daoUpdater As Dao_DBModify = Nothing
        Try
            daoUpdater = New Dao_DBModify()
            ' The Integer comes straight from the DAO. A caller that needs to know what happened
            ' must read it here, because nothing else in this class keeps it.
            Return daoUpdater.Modify_Sokuho_Senko_Anda_SU()
        Finally
            If (daoUpdater Is Nothing = False) Then daoUpdater.Dispose()
        End Try
    End Function

    Friend Function Modify_Sokuho_Senko_Shissaku_SU() As Integer
        Dim daoUpdater As Dao_DBModify = Nothing
        ' This Try has no Catch. It exists only so that the Finally step is guaranteed, not to
        ' handle or turn aside errors.
        Try
            daoUpdater = New Dao_DBModify()
            Return daoUpdater.Modify_Sokuho_Senko_Shissaku_SU()
        Finally
            If (daoUpdater Is Nothing = False) Then daoUpdater.Dispose()
        End Try
    End Function

    Friend Overloads Function Modify_Sokuho_Koukou_Anda_SU() As Integer
        Dim daoUpdater As Dao_DBModify = Nothing
        ' Same construction, call and disposal as the Senko form above. Only the DAO member that
        ' is called differs.
        Try
            daoUpdater = New Dao_DBModify()
            Return daoUpdater.Modify_Sokuho_Koukou_Anda_SU()
        Finally
            If (daoUpdater Is Nothing = False) Then daoUpdater.Dispose()
        End Try
    End Function

    Friend Function Modify_Sokuho_Koukou_Shissaku_SU() As Integer
        Dim daoUpdater As Dao_DBModify = Nothing
        Try
            daoUpdater = New Dao_DBModify()
            Return daoUpdater.Modify_Sokuho_Koukou_Shissaku_SU()
        Finally
            If (daoUpdater Is Nothing = False) Then daoUpdater.Dispose()
        End Try
    End Function

    Friend Function Modify_Sokuho_Senko_Kachi_su() As Integer
        Dim daoUpdater As Dao_DBModify = Nothing
        Try
            daoUpdater = New Dao_DBModify()
            ' The DAO member ends in upper-case SU, while this wrapper ends in lower-case su.
            ' Visual Basic names are not case-sensitive, so both spellings bind to the same
            ' member; search without matching case when tracing it.
            Return daoUpdater.Modify_Sokuho_Senko_Kachi_SU()
        Finally
            If (daoUpdater Is Nothing = False) Then daoUpdater.Dispose()
        End Try
    End Function

    Friend Function Modify_Sokuho_Senko_Make_su() As Integer
        Dim daoUpdater As Dao_DBModify = Nothing
        Try
            daoUpdater = New Dao_DBModify()
            Return daoUpdater.Modify_Sokuho_Senko_Make_SU()
        Finally
            If (daoUpdater Is Nothing = False) Then daoUpdater.Dispose()
        End Try
    End Function

    Friend Function Modify_Sokuho_Senko_Wake_su() As Integer
        Dim daoUpdater As Dao_DBModify = Nothing
        Try
            daoUpdater = New Dao_DBModify()
            ' Wake is the last suffix of the Senko set. The Koukou wrappers that follow repeat the
            ' same five suffixes and then add Tokki.
            Return daoUpdater.Modify_Sokuho_Senko_Wake_SU()
        Finally
            If (daoUpdater Is Nothing = False) Then daoUpdater.Dispose()
        End Try
    End Function

    Friend Overloads Function Modify_Sokuho_Koukou_Kachi_su() As Integer
        Dim daoUpdater As Dao_DBModify = Nothing
        Try
            daoUpdater = New Dao_DBModify()
            Return daoUpdater.Modify_Sokuho_Koukou_Kachi_SU()
        Finally
            If (daoUpdater Is Nothing = False) Then daoUpdater.Dispose()
        End Try
    End Function

    Friend Overloads Function Modify_Sokuho_Koukou_Make_su() As Integer
        Dim daoUpdater As Dao_DBModify = Nothing
        Try
            daoUpdater = New Dao_DBModify()
            Return daoUpdater.Modify_Sokuho_Koukou_Make_SU()
        Finally
            If (daoUpdater Is Nothing = False) Then daoUpdater.Dispose()
        End Try
    End Function

    Friend Overloads Function Modify_Sokuho_Koukou_Wake_su() As Integer
        Dim daoUpdater As Dao_DBModify = Nothing
        Try
            daoUpdater = New Dao_DBModify()
            Return daoUpdater.Modify_Sokuho_Koukou_Wake_SU()
        Finally
            If (daoUpdater Is Nothing = False) Then daoUpdater.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Tokki has a Koukou wrapper only; no Senko_Tokki wrapper exists in this class.
    ''' </summary>
    Friend Function Modify_Sokuho_Koukou_Tokki() As Integer
        Dim daoUpdater As Dao_DBModify = Nothing
        Try
            daoUpdater = New Dao_DBModify()
            Return daoUpdater.Modify_Sokuho_Koukou_Tokki()
        Finally
            If (daoUpdater Is Nothing = False) Then daoUpdater.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' The Check_Column_* wrappers return the DAO's DataTable unchanged. This class never inspects
    ''' it.
    ''' </summary>
    Friend Function Check_Column_T_KIROKU_KONKAI() As DataTable
        ' This check shares nothing with the Add_Column wrappers for the same table. A caller that
        ' uses the returned table to decide on Add_Column1 or Add_Column2 must keep hold of it
        ' itself.
        Dim daoUpdater As Dao_DBModify = Nothing
        Try
            daoUpdater = New Dao_DBModify()
            Return daoUpdater.Check_Column_T_KIROKU_KONKAI()
        Finally
            If (daoUpdater Is Nothing = False) Then daoUpdater.Dispose()
        End Try
    End Function

    Friend Function Check_Column_T_KIROKU_SHIN() As DataTable
        Dim daoUpdater As Dao_DBModify = Nothing
        Try
            daoUpdater = New Dao_DBModify()
            Return daoUpdater.Check_Column_T_KIROKU_SHIN()
        Finally
            If (daoUpdater Is Nothing = False) Then daoUpdater.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' The Modify_*, Create_* and Update_* wrappers return the DAO's Integer unchanged. This class
    ''' gives no meaning to that value and makes no second attempt.
    ''' </summary>
    Friend Function Modify_T_Kiroku_Konkai_Add_Column1() As Integer
        Dim daoUpdater As Dao_DBModify = Nothing
        Try
            daoUpdater = New Dao_DBModify()
            ' Add_Column1 and Add_Column2 are separate wrappers, each with its own DAO instance.
            ' If the caller runs both and the second one throws, the first one's change stays in
            ' place, since nothing here spans the two calls.
            Return daoUpdater.Modify_T_Kiroku_Konkai_Add_Column1()
        Finally
            If (daoUpdater Is Nothing = False) Then daoUpdater.Dispose()
        End Try
    End Function

    Friend Function Modify_T_Kiroku_Konkai_Add_Column2() As Integer
        Dim daoUpdater As Dao_DBModify = Nothing
        Try
            daoUpdater = New Dao_DBModify()
            Return daoUpdater.Modify_T_Kiroku_Konkai_Add_Column2()
        Finally
            If (daoUpdater Is Nothing = False) Then daoUpdater.Dispose()
        End Try
    End Function


    ''' <summary>
    ''' Mirrors the KONKAI pair above for T_KIROKU_SHIN through different DAO members, so editing
    ''' one pair does not change the other.
    ''' </summary>
    Friend Function Modify_T_Kiroku_Shin_Add_Column1() As Integer
        Dim daoUpdater As Dao_DBModify = Nothing
        Try
            daoUpdater = New Dao_DBModify()
            Return daoUpdater.Modify_T_Kiroku_Shin_Add_Column1()
        Finally
            If (daoUpdater Is Nothing = False) Then daoUpdater.Dispose()
        End Try
    End Function

    Friend Function Modify_T_Kiroku_Shin_Add_Column2() As Integer
        Dim daoUpdater As Dao_DBModify = Nothing
        Try
            daoUpdater = New Dao_DBModify()
            Return daoUpdater.Modify_T_Kiroku_Shin_Add_Column2()
        Finally
            If (daoUpdater Is Nothing = False) Then daoUpdater.Dispose()
        End Try
    End Function

    Friend Function Check_Column_Senshu() As DataTable
        Dim daoUpdater As Dao_DBModify = Nothing
        Try
            daoUpdater = New Dao_DBModify()
            Return daoUpdater.Check_Column_Senshu()
        Finally
            If (daoUpdater Is Nothing = False) Then daoUpdater.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Senshu and the two T_KIROKU tables are the only ones with both an Add_Column1 and an
    ''' Add_Column2 wrapper in this class.
    ''' </summary>
    Friend Function Modify_Senshu_Add_Column1() As Integer
        Dim daoUpdater As Dao_DBModify = Nothing
        Try
            daoUpdater = New Dao_DBModify()
            Return daoUpdater.Modify_Senshu_Add_Column1()
        Finally
            If (daoUpdater Is Nothing = False) Then daoUpdater.Dispose()
        End Try
    End Function

    Friend Function Modify_Senshu_Add_Column2() As Integer
        Dim daoUpdater As Dao_DBModify = Nothing
        Try
            daoUpdater = New Dao_DBModify()
            Return daoUpdater.Modify_Senshu_Add_Column2()
        Finally
            If (daoUpdater Is Nothing = False) Then daoUpdater.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Senshu_SEISEKI, Tn, Team, kaijo and sinpan each get one Check_Column wrapper here and one
    ''' Add_Column1 wrapper further down.
    ''' </summary>
    Friend Function Check_Column_Senshu_SEISEKI() As DataTable
        Dim daoUpdater As Dao_DBModify = Nothing
        Try
            daoUpdater = New Dao_DBModify()
            Return daoUpdater.Check_Column_Senshu_SEISEKI()
        Finally
            If (daoUpdater Is Nothing = False) Then daoUpdater.Dispose()
        End Try
    End Function

    Friend Function Check_Column_Tn() As DataTable
        Dim daoUpdater As Dao_DBModify = Nothing
        Try
            daoUpdater = New Dao_DBModify()
            Return daoUpdater.Check_Column_Tn()
        Finally
            If (daoUpdater Is Nothing = False) Then daoUpdater.Dispose()
        End Try
    End Function

    Friend Function Check_Column_Team() As DataTable
        Dim daoUpdater As Dao_DBModify = Nothing
        Try
            daoUpdater = New Dao_DBModify()
            Return daoUpdater.Check_Column_Team()
        Finally
            If (daoUpdater Is Nothing = False) Then daoUpdater.Dispose()
        End Try
    End Function

    Friend Function Check_Column_kaijo() As DataTable
        Dim daoUpdater As Dao_DBModify = Nothing
        Try
            daoUpdater = New Dao_DBModify()
            Return daoUpdater.Check_Column_kaijo()
        Finally
            If (daoUpdater Is Nothing = False) Then daoUpdater.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' The lower-case table parts, such as kaijo and sinpan, are passed through unchanged in both
    ''' the wrapper name and the DAO member name.
    ''' </summary>
    Friend Function Check_Column_sinpan() As DataTable
        Dim daoUpdater As Dao_DBModify = Nothing
        Try
            daoUpdater = New Dao_DBModify()
            Return daoUpdater.Check_Column_sinpan()
        Finally
            If (daoUpdater Is Nothing = False) Then daoUpdater.Dispose()
        End Try
    End Function

    Friend Function Modify_Senshu_SEISEKI_Add_Column1() As Integer
        Dim daoUpdater As Dao_DBModify = Nothing
        Try
            daoUpdater = New Dao_DBModify()
            Return daoUpdater.Modify_Senshu_SEISEKI_Add_Column1()
        Finally
            If (daoUpdater Is Nothing = False) Then daoUpdater.Dispose()
        End Try
    End Function

    Friend Function Modify_Tn_Add_Column1() As Integer
        Dim daoUpdater As Dao_DBModify = Nothing
        Try
            daoUpdater = New Dao_DBModify()
            Return daoUpdater.Modify_Tn_Add_Column1()
        Finally
            If (daoUpdater Is Nothing = False) Then daoUpdater.Dispose()
        End Try
    End Function

    Friend Function Modify_Team_Add_Column1() As Integer
        Dim daoUpdater As Dao_DBModify = Nothing
        Try
            daoUpdater = New Dao_DBModify()
            Return daoUpdater.Modify_Team_Add_Column1()
        Finally
            If (daoUpdater Is Nothing = False) Then daoUpdater.Dispose()
        End Try
    End Function

    'V.0.0.3b
    Friend Function Modify_kaijo_Add_Column1() As Integer
        ' Paired with Check_Column_kaijo above. It has no table argument, so the column to add is
        ' fixed inside the DAO member.
        Dim daoUpdater As Dao_DBModify = Nothing
        Try
            daoUpdater = New Dao_DBModify()
            Return daoUpdater.Modify_kaijo_Add_Column1()
        Finally
            If (daoUpdater Is Nothing = False) Then daoUpdater.Dispose()
        End Try
    End Function

    'V.0.0.3b
    Friend Function Modify_sinpan_Add_Column1() As Integer
        Dim daoUpdater As Dao_DBModify = Nothing
        Try
            daoUpdater = New Dao_DBModify()
            Return daoUpdater.Modify_sinpan_Add_Column1()
        Finally
            If (daoUpdater Is Nothing = False) Then daoUpdater.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Calls Update_SENSHU_SEISEKI_01 on the DAO. The capitalisation differs from this wrapper's
    ''' name, but the names bind to the same member because they are not case-sensitive. It is an
    ''' Update_ call, not an Add_Column one.
    ''' </summary>
    Friend Function Update_Senshu_SEISEKI_01() As Integer
        Dim daoUpdater As Dao_DBModify = Nothing
        Try
            daoUpdater = New Dao_DBModify()
            Return daoUpdater.Update_SENSHU_SEISEKI_01()
        Finally
            If (daoUpdater Is Nothing = False) Then daoUpdater.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' The DAO method called here is named Check_Column_Shiai_Sakujyo_Jyoho, not Check_Table_*, so
    ''' search for that name when tracing it.
    ''' </summary>
    Friend Function Check_Table_Shiai_Sakujyo_Jyoho() As DataTable
        Dim daoUpdater As Dao_DBModify = Nothing
        Try
            daoUpdater = New Dao_DBModify()
            Return daoUpdater.Check_Column_Shiai_Sakujyo_Jyoho()
        Finally
            If (daoUpdater Is Nothing = False) Then daoUpdater.Dispose()
        End Try
    End Function

    Friend Function Create_Table_Shiai_Sakujyo_Jyoho() As Integer
        ' Create_Table_* wrappers take no arguments, so the table layout is fixed inside the DAO,
        ' and a caller cannot vary it per call.
        Dim daoUpdater As Dao_DBModify = Nothing
        Try
            daoUpdater = New Dao_DBModify()
            Return daoUpdater.Create_Table_Shiai_Sakujyo_Jyoho()
        Finally
            If (daoUpdater Is Nothing = False) Then daoUpdater.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' The DAO method called here is Check_Column_Sensyu_Seiseki_Rireki.
    ''' </summary>
    Friend Function Check_Table_Sensyu_Seiseki_Rireki() As DataTable
        Dim daoUpdater As Dao_DBModify = Nothing
        Try
            daoUpdater = New Dao_DBModify()
            Return daoUpdater.Check_Column_Sensyu_Seiseki_Rireki()
        Finally
            If (daoUpdater Is Nothing = False) Then daoUpdater.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' iTableName is passed to the DAO exactly as given. It is not checked here, so Nothing or an
    ''' empty string reaches Check_Column_real unchanged.
    ''' </summary>
    Friend Function Check_Table_real(ByVal iTableName As String) As DataTable
        ' The only Check wrapper that takes a parameter. Every other Check wrapper has its table
        ' fixed in the DAO member it calls.
        Dim daoUpdater As Dao_DBModify = Nothing
        Try
            daoUpdater = New Dao_DBModify()
            Return daoUpdater.Check_Column_real(iTableName)
        Finally
            If (daoUpdater Is Nothing = False) Then daoUpdater.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' The DAO method called here is Check_Column_Taikaimei.
    ''' </summary>
    Friend Function Check_Table_Taikaimei() As DataTable
        Dim daoUpdater As Dao_DBModify = Nothing
        Try
            daoUpdater = New Dao_DBModify()
            Return daoUpdater.Check_Column_Taikaimei()
        Finally
            If (daoUpdater Is Nothing = False) Then daoUpdater.Dispose()
        End Try
    End Function

    Friend Function Create_Table_Sensyu_Seiseki_Rireki() As Integer
        Dim daoUpdater As Dao_DBModify = Nothing
        Try
            daoUpdater = New Dao_DBModify()
            Return daoUpdater.Create_Table_Sensyu_Seiseki_Rireki()
        Finally
            If (daoUpdater Is Nothing = False) Then daoUpdater.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' One of four Create_Table_real* wrappers, each running alone with its own DAO. None of them
    ''' looks at Check_Table_real before creating its table.
    ''' </summary>
    Friend Function Create_Table_realShubetsu() As Integer
        Dim daoUpdater As Dao_DBModify = Nothing
        Try
            daoUpdater = New Dao_DBModify()
            Return daoUpdater.Create_Table_realShubetsu()
        Finally
            If (daoUpdater Is Nothing = False) Then daoUpdater.Dispose()
        End Try
    End Function

    Friend Function Create_Table_realKekka() As Integer
        Dim daoUpdater As Dao_DBModify = Nothing
        Try
            daoUpdater = New Dao_DBModify()
            Return daoUpdater.Create_Table_realKekka()
        Finally
            If (daoUpdater Is Nothing = False) Then daoUpdater.Dispose()
        End Try
    End Function

    Friend Function Create_Table_realDasha() As Integer
        Dim daoUpdater As Dao_DBModify = Nothing
        Try
            daoUpdater = New Dao_DBModify()
            Return daoUpdater.Create_Table_realDasha()
        Finally
            If (daoUpdater Is Nothing = False) Then daoUpdater.Dispose()
        End Try
    End Function

    Friend Function Create_Table_realToshu() As Integer
        Dim daoUpdater As Dao_DBModify = Nothing
        Try
            daoUpdater = New Dao_DBModify()
            Return daoUpdater.Create_Table_realToshu()
        Finally
            If (daoUpdater Is Nothing = False) Then daoUpdater.Dispose()
        End Try
    End Function

    Friend Function Modify_Table_Sensyu_Seiseki() As Integer
        Dim daoUpdater As Dao_DBModify = Nothing
        Try
            daoUpdater = New Dao_DBModify()
            Return daoUpdater.Modify_Table_Sensyu_Seiseki()
        Finally
            If (daoUpdater Is Nothing = False) Then daoUpdater.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Rireki_01 and Rireki_02 are separate calls with separate DAO instances. The number is part
    ''' of the name only; no method here runs them in sequence.
    ''' </summary>
    Friend Function Modify_Table_Sensyu_Seiseki_Rireki_01() As Integer
        Dim daoUpdater As Dao_DBModify = Nothing
        Try
            daoUpdater = New Dao_DBModify()
            Return daoUpdater.Modify_Table_Sensyu_Seiseki_Rireki_01()
        Finally
            If (daoUpdater Is Nothing = False) Then daoUpdater.Dispose()
        End Try
    End Function

    Friend Function Modify_Table_Sensyu_Seiseki_Rireki_02() As Integer
        Dim daoUpdater As Dao_DBModify = Nothing
        Try
            daoUpdater = New Dao_DBModify()
            Return daoUpdater.Modify_Table_Sensyu_Seiseki_Rireki_02()
        Finally
            If (daoUpdater Is Nothing = False) Then daoUpdater.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' First of fourteen numbered wrappers, 01 to 14, followed by Modify_Table_Taikaimei_Kaijyo and
    ''' the unnumbered Modify_Table_Taikaimei. A caller that runs all of them creates and disposes
    ''' one DAO per step.
    ''' </summary>
    Friend Function Modify_Table_Taikaimei_01() As Integer
        Dim daoUpdater As Dao_DBModify = Nothing
        Try
            daoUpdater = New Dao_DBModify()
            Return daoUpdater.Modify_Table_Taikaimei_01()
        Finally
            If (daoUpdater Is Nothing = False) Then daoUpdater.Dispose()
        End Try
    End Function

    Friend Function Modify_Table_Taikaimei_02() As Integer
        Dim daoUpdater As Dao_DBModify = Nothing
        Try
            daoUpdater = New Dao_DBModify()
            Return daoUpdater.Modify_Table_Taikaimei_02()
        Finally
            If (daoUpdater Is Nothing = False) Then daoUpdater.Dispose()
        End Try
    End Function

    Friend Function Modify_Table_Taikaimei_03() As Integer
        Dim daoUpdater As Dao_DBModify = Nothing
        Try
            daoUpdater = New Dao_DBModify()
            Return daoUpdater.Modify_Table_Taikaimei_03()
        Finally
            If (daoUpdater Is Nothing = False) Then daoUpdater.Dispose()
        End Try
    End Function

    Friend Function Modify_Table_Taikaimei_04() As Integer
        Dim daoUpdater As Dao_DBModify = Nothing
        Try
            daoUpdater = New Dao_DBModify()
            Return daoUpdater.Modify_Table_Taikaimei_04()
        Finally
            If (daoUpdater Is Nothing = False) Then daoUpdater.Dispose()
        End Try
    End Function

    Friend Function Modify_Table_Taikaimei_05() As Integer
        Dim daoUpdater As Dao_DBModify = Nothing
        Try
            daoUpdater = New Dao_DBModify()
            Return daoUpdater.Modify_Table_Taikaimei_05()
        Finally
            If (daoUpdater Is Nothing = False) Then daoUpdater.Dispose()
        End Try
    End Function

    Friend Function Modify_Table_Taikaimei_06() As Integer
        Dim daoUpdater As Dao_DBModify = Nothing
        Try
            daoUpdater = New Dao_DBModify()
            Return daoUpdater.Modify_Table_Taikaimei_06()
        Finally
            If (daoUpdater Is Nothing = False) Then daoUpdater.Dispose()
        End Try
    End Function

    Friend Function Modify_Table_Taikaimei_07() As Integer
        Dim daoUpdater As Dao_DBModify = Nothing
        Try
            daoUpdater = New Dao_DBModify()
            Return daoUpdater.Modify_Table_Taikaimei_07()
        Finally
            If (daoUpdater Is Nothing = False) Then daoUpdater.Dispose()
        End Try
    End Function

    Friend Function Modify_Table_Taikaimei_08() As Integer
        Dim daoUpdater As Dao_DBModify = Nothing
        Try
            daoUpdater = New Dao_DBModify()
            Return daoUpdater.Modify_Table_Taikaimei_08()
        Finally
            If (daoUpdater Is Nothing = False) Then daoUpdater.Dispose()
        End Try
    End Function

    Friend Function Modify_Table_Taikaimei_09() As Integer
        Dim daoUpdater As Dao_DBModify = Nothing
        Try
            daoUpdater = New Dao_DBModify()
            Return daoUpdater.Modify_Table_Taikaimei_09()
        Finally
            If (daoUpdater Is Nothing = False) Then daoUpdater.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Like its neighbours, 10 passes the DAO result back untouched. A failure here leaves the
    ''' results of earlier numbered calls in place.
    ''' </summary>
    Friend Function Modify_Table_Taikaimei_10() As Integer
        Dim daoUpdater As Dao_DBModify = Nothing
        Try
            daoUpdater = New Dao_DBModify()
            Return daoUpdater.Modify_Table_Taikaimei_10()
        Finally
            If (daoUpdater Is Nothing = False) Then daoUpdater.Dispose()
        End Try
    End Function

    Friend Function Modify_Table_Taikaimei_11() As Integer
        Dim daoUpdater As Dao_DBModify = Nothing
        Try
            daoUpdater = New Dao_DBModify()
            Return daoUpdater.Modify_Table_Taikaimei_11()
        Finally
            If (daoUpdater Is Nothing = False) Then daoUpdater.Dispose()
        End Try
    End Function

    Friend Function Modify_Table_Taikaimei_12() As Integer
        Dim daoUpdater As Dao_DBModify = Nothing
        Try
            daoUpdater = New Dao_DBModify()
            Return daoUpdater.Modify_Table_Taikaimei_12()
        Finally
            If (daoUpdater Is Nothing = False) Then daoUpdater.Dispose()
        End Try
    End Function

    Friend Function Modify_Table_Taikaimei_13() As Integer
        Dim daoUpdater As Dao_DBModify = Nothing
        Try
            daoUpdater = New Dao_DBModify()
            Return daoUpdater.Modify_Table_Taikaimei_13()
        Finally
            If (daoUpdater Is Nothing = False) Then daoUpdater.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Last of the numbered Taikaimei wrappers. The unnumbered Modify_Table_Taikaimei further down
    ''' is a different DAO member.
    ''' </summary>
    Friend Function Modify_Table_Taikaimei_14() As Integer
        Dim daoUpdater As Dao_DBModify = Nothing
        Try
            daoUpdater = New Dao_DBModify()
            Return daoUpdater.Modify_Table_Taikaimei_14()
        Finally
            If (daoUpdater Is Nothing = False) Then daoUpdater.Dispose()
        End Try
    End Function

    'V0.0.3e
    Friend Function Modify_Table_Taikaimei_Kaijyo() As Integer
        Dim daoUpdater As Dao_DBModify = Nothing
        Try
            daoUpdater = New Dao_DBModify()
            Return daoUpdater.Modify_Table_Taikaimei_Kaijyo()
        Finally
            If (daoUpdater Is Nothing = False) Then daoUpdater.Dispose()
        End Try
    End Function


    'V0.0.3c
    Friend Function Modify_Table_ShiaiJyohou_Kaijyo() As Integer
        ' Works on the ShiaiJyohou table, not Taikaimei, even though it sits between the Taikaimei
        ' wrappers and shares the Kaijyo suffix.
        Dim daoUpdater As Dao_DBModify = Nothing
        Try
            daoUpdater = New Dao_DBModify()
            Return daoUpdater.Modify_Table_ShiaiJyohou_Kaijyo()
        Finally
            If (daoUpdater Is Nothing = False) Then daoUpdater.Dispose()
        End Try
    End Function


    Friend Function Modify_Table_TDajyunHyo() As Integer
        Dim daoUpdater As Dao_DBModify = Nothing
        Try
            daoUpdater = New Dao_DBModify()
            Return daoUpdater.Modify_Table_TDajyunHyo()
        Finally
            If (daoUpdater Is Nothing = False) Then daoUpdater.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Calls Modify_Table_Tkiroku_konkai, which is a different member from
    ''' Modify_T_Kiroku_Konkai_Add_Column1 and Modify_T_Kiroku_Konkai_Add_Column2 above, despite the
    ''' similar table part.
    ''' </summary>
    Friend Function Modify_Table_Tkiroku_konkai() As Integer
        Dim daoUpdater As Dao_DBModify = Nothing
        Try
            daoUpdater = New Dao_DBModify()
            Return daoUpdater.Modify_Table_Tkiroku_konkai()
        Finally
            If (daoUpdater Is Nothing = False) Then daoUpdater.Dispose()
        End Try
    End Function

    Friend Function Modify_Table_Tkiroku_shin() As Integer
        Dim daoUpdater As Dao_DBModify = Nothing
        Try
            daoUpdater = New Dao_DBModify()
            Return daoUpdater.Modify_Table_Tkiroku_shin()
        Finally
            If (daoUpdater Is Nothing = False) Then daoUpdater.Dispose()
        End Try
    End Function

    Friend Function Modify_Table_Taikaimei() As Integer
        Dim daoUpdater As Dao_DBModify = Nothing
        Try
            daoUpdater = New Dao_DBModify()
            Return daoUpdater.Modify_Table_Taikaimei()
        Finally
            If (daoUpdater Is Nothing = False) Then daoUpdater.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Always returns 0 when no exception occurs. The Integer results of the ten Update_Table_Tn
    ''' calls are discarded, so a call that changes nothing is not reported.
    ''' </summary>
    Friend Function Modify_Table_Tn() As Integer
        ' Unlike most wrappers, this method makes many DAO calls, so daoUpdater lives across all
        ' ten updates and is disposed once.
        Dim daoUpdater As Dao_DBModify = Nothing
        Try
            daoUpdater = New Dao_DBModify()
            ' All ten updates share one DAO instance and run in this order. If one throws, the
            ' calls after it are never made, and this method does nothing to undo the ones before
            ' it. The values form two runs that each step by 10: 100 to 150 for the first six
            ' names and 300 to 330 for the last four.
            daoUpdater.Update_Table_Tn("Final", 100)
            ' The names are passed as exact text, including the space in "Quarter finals", the
            ' spaces in "Bronze Medal Game" and the capital O in "Play-Off". Changing the spelling
            ' changes the string the DAO receives.
            daoUpdater.Update_Table_Tn("Semifinals", 110)
            daoUpdater.Update_Table_Tn("Quarter finals", 120)
            daoUpdater.Update_Table_Tn("Bronze Medal Game", 130)
            daoUpdater.Update_Table_Tn("Play-Off", 140)
            daoUpdater.Update_Table_Tn("Preliminaries", 150)
            ' The value jumps from 150 to 300 here, where the second run of the two begins.
            daoUpdater.Update_Table_Tn("1st round", 300)
            daoUpdater.Update_Table_Tn("2nd round", 310)
            daoUpdater.Update_Table_Tn("3rd round", 320)
            daoUpdater.Update_Table_Tn("4th round", 330)
            Return 0
        Finally
            If (daoUpdater Is Nothing = False) Then daoUpdater.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Always returns 0 when no exception occurs. Whatever INSERT_Table_Tn reports is not passed
    ''' back.
    ''' </summary>
    Friend Function Modify_Table_INS_Tn() As Integer
        Dim daoUpdater As Dao_DBModify = Nothing
        Try
            daoUpdater = New Dao_DBModify()
            ' Nothing here checks for existing rows first, so calling this method twice calls
            ' INSERT_Table_Tn twice.
            daoUpdater.INSERT_Table_Tn()
            Return 0
        Finally
            If (daoUpdater Is Nothing = False) Then daoUpdater.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Seeds the whole label list through the same INSERT_Table_RealShubetsu used by the
    ''' three-argument overload below. Always returns 0 when no exception occurs.
    ''' </summary>
    Friend Function Modify_Table_INS_RealShubetsu() As Integer
        ' One DAO instance serves every insert below and is disposed once in Finally, whether the
        ' run finishes or stops part way.
        Dim daoUpdater As Dao_DBModify = Nothing
        Try
            daoUpdater = New Dao_DBModify()
            ' All inserts share one DAO instance. If one throws, the rest are skipped, and this
            ' method does not remove rows inserted before it. Nothing here checks for existing
            ' labels, so a second call repeats every insert.
            daoUpdater.INSERT_Table_RealShubetsu(1, 1, "投ゴロ")
            ' Each call passes literal values. To add a label, place the call in the group with
            ' the same leading character so that the patterns described in the comments below
            ' still hold.
            daoUpdater.INSERT_Table_RealShubetsu(1, 1, "投バ")
            daoUpdater.INSERT_Table_RealShubetsu(1, 1, "投飛")
            daoUpdater.INSERT_Table_RealShubetsu(1, 1, "投直")
            daoUpdater.INSERT_Table_RealShubetsu(1, 1, "投犠打")
            daoUpdater.INSERT_Table_RealShubetsu(1, 1, "投併打")
            ' The 投 group ends with seven rows that use 1. The 一 and 三 groups use the same seven
            ' suffixes, while the 捕 group has no 直 row.
            daoUpdater.INSERT_Table_RealShubetsu(1, 1, "投重打")
            ' 空三振, 見三振 and, further down, バ三振 all use 2 as the first argument, even though their
            ' leading character does not match the 捕 rows. Keep them on 2 if the other 三振 rows are
            ' kept that way.
            daoUpdater.INSERT_Table_RealShubetsu(2, 1, "空三振")
            daoUpdater.INSERT_Table_RealShubetsu(2, 1, "見三振")
            ' In this list the second argument is 2 for labels ending in 安, ２, ３ or 本, and 1 for
            ' the other labels up to the 右本 row. Follow the same split when adding a label.
            daoUpdater.INSERT_Table_RealShubetsu(1, 2, "投安")
            daoUpdater.INSERT_Table_RealShubetsu(1, 2, "投バ安")
            ' Call order is not grouped strictly by first argument: this row with 2 comes after
            ' the 投 rows that use 2, before the 捕 block starts.
            daoUpdater.INSERT_Table_RealShubetsu(2, 1, "バ三振")
            daoUpdater.INSERT_Table_RealShubetsu(2, 1, "捕ゴロ")
            daoUpdater.INSERT_Table_RealShubetsu(2, 1, "捕バ")
            daoUpdater.INSERT_Table_RealShubetsu(2, 1, "捕飛")
            daoUpdater.INSERT_Table_RealShubetsu(2, 1, "捕犠打")
            daoUpdater.INSERT_Table_RealShubetsu(2, 1, "捕併打")
            daoUpdater.INSERT_Table_RealShubetsu(2, 1, "捕重打")
            ' 捕 has six rows with second argument 1 (ゴロ, バ, 飛, 犠打, 併打, 重打) and then its two 2
            ' rows.
            daoUpdater.INSERT_Table_RealShubetsu(2, 2, "捕安")
            daoUpdater.INSERT_Table_RealShubetsu(2, 2, "捕バ安")
            daoUpdater.INSERT_Table_RealShubetsu(3, 1, "一ゴロ")
            daoUpdater.INSERT_Table_RealShubetsu(3, 1, "一バ")
            daoUpdater.INSERT_Table_RealShubetsu(3, 1, "一飛")
            daoUpdater.INSERT_Table_RealShubetsu(3, 1, "一直")
            daoUpdater.INSERT_Table_RealShubetsu(3, 1, "一犠打")
            daoUpdater.INSERT_Table_RealShubetsu(3, 1, "一併打")
            daoUpdater.INSERT_Table_RealShubetsu(3, 1, "一重打")
            daoUpdater.INSERT_Table_RealShubetsu(3, 2, "一安")
            daoUpdater.INSERT_Table_RealShubetsu(3, 2, "一バ安")
            ' The 二 group has no バ or 犠打 row and only one row that uses 2, namely 二安.
            daoUpdater.INSERT_Table_RealShubetsu(4, 1, "二ゴロ")
            daoUpdater.INSERT_Table_RealShubetsu(4, 1, "二飛")
            daoUpdater.INSERT_Table_RealShubetsu(4, 1, "二直")
            daoUpdater.INSERT_Table_RealShubetsu(4, 1, "二併打")
            daoUpdater.INSERT_Table_RealShubetsu(4, 1, "二重打")
            daoUpdater.INSERT_Table_RealShubetsu(4, 2, "二安")
            daoUpdater.INSERT_Table_RealShubetsu(5, 1, "三ゴロ")
            daoUpdater.INSERT_Table_RealShubetsu(5, 1, "三バ")
            daoUpdater.INSERT_Table_RealShubetsu(5, 1, "三飛")
            daoUpdater.INSERT_Table_RealShubetsu(5, 1, "三直")
            daoUpdater.INSERT_Table_RealShubetsu(5, 1, "三犠打")
            daoUpdater.INSERT_Table_RealShubetsu(5, 1, "三併打")
            daoUpdater.INSERT_Table_RealShubetsu(5, 1, "三重打")
            daoUpdater.INSERT_Table_RealShubetsu(5, 2, "三安")
            daoUpdater.INSERT_Table_RealShubetsu(5, 2, "三バ安")
            ' Same shape as the 二 group, except that it ends its 1 rows with 遊重殺 rather than a 重打
            ' row.
            daoUpdater.INSERT_Table_RealShubetsu(6, 1, "遊ゴロ")
            daoUpdater.INSERT_Table_RealShubetsu(6, 1, "遊飛")
            daoUpdater.INSERT_Table_RealShubetsu(6, 1, "遊直")
            daoUpdater.INSERT_Table_RealShubetsu(6, 1, "遊併打")
            daoUpdater.INSERT_Table_RealShubetsu(6, 1, "遊重殺")
            daoUpdater.INSERT_Table_RealShubetsu(6, 2, "遊安")
            ' The 7, 8 and 9 groups use 犠飛 instead of 犠打 and have no バ, 併打 or 重打 rows. Their rows
            ' that use 2 add ２, ３ and 本 after 安.
            daoUpdater.INSERT_Table_RealShubetsu(7, 1, "左ゴロ")
            daoUpdater.INSERT_Table_RealShubetsu(7, 1, "左飛")
            daoUpdater.INSERT_Table_RealShubetsu(7, 1, "左直")
            daoUpdater.INSERT_Table_RealShubetsu(7, 1, "左犠飛")
            daoUpdater.INSERT_Table_RealShubetsu(7, 2, "左安")
            daoUpdater.INSERT_Table_RealShubetsu(7, 2, "左２")
            daoUpdater.INSERT_Table_RealShubetsu(7, 2, "左３")
            daoUpdater.INSERT_Table_RealShubetsu(7, 2, "左本")
            daoUpdater.INSERT_Table_RealShubetsu(8, 1, "中ゴロ")
            daoUpdater.INSERT_Table_RealShubetsu(8, 1, "中飛")
            daoUpdater.INSERT_Table_RealShubetsu(8, 1, "中直")
            daoUpdater.INSERT_Table_RealShubetsu(8, 1, "中犠飛")
            daoUpdater.INSERT_Table_RealShubetsu(8, 2, "中安")
            ' 左中 and 右中 labels are filed with 8 like the 中 labels, not with 7 or 9.
            daoUpdater.INSERT_Table_RealShubetsu(8, 2, "左中安")
            daoUpdater.INSERT_Table_RealShubetsu(8, 2, "右中安")
            ' After 中安 the 中 group runs through each suffix in the order 中, 左中, 右中. That gives 16
            ' rows for 8, against 8 rows each for 7 and 9.
            daoUpdater.INSERT_Table_RealShubetsu(8, 2, "中２")
            daoUpdater.INSERT_Table_RealShubetsu(8, 2, "左中２")
            daoUpdater.INSERT_Table_RealShubetsu(8, 2, "右中２")
            daoUpdater.INSERT_Table_RealShubetsu(8, 2, "中３")
            daoUpdater.INSERT_Table_RealShubetsu(8, 2, "左中３")
            daoUpdater.INSERT_Table_RealShubetsu(8, 2, "右中３")
            daoUpdater.INSERT_Table_RealShubetsu(8, 2, "中本")
            daoUpdater.INSERT_Table_RealShubetsu(8, 2, "左中本")
            daoUpdater.INSERT_Table_RealShubetsu(8, 2, "右中本")
            daoUpdater.INSERT_Table_RealShubetsu(9, 1, "右ゴロ")
            daoUpdater.INSERT_Table_RealShubetsu(9, 1, "右飛")
            daoUpdater.INSERT_Table_RealShubetsu(9, 1, "右直")
            daoUpdater.INSERT_Table_RealShubetsu(9, 1, "右犠飛")
            daoUpdater.INSERT_Table_RealShubetsu(9, 2, "右安")
            daoUpdater.INSERT_Table_RealShubetsu(9, 2, "右２")
            daoUpdater.INSERT_Table_RealShubetsu(9, 2, "右３")
            daoUpdater.INSERT_Table_RealShubetsu(9, 2, "右本")
            ' From here to the 右犠飛失 row, every label ends in 失 and uses 4 as the second argument.
            ' The first argument still follows the leading character.
            daoUpdater.INSERT_Table_RealShubetsu(1, 4, "投ゴ失")
            daoUpdater.INSERT_Table_RealShubetsu(2, 4, "捕ゴ失")
            daoUpdater.INSERT_Table_RealShubetsu(3, 4, "一ゴ失")
            daoUpdater.INSERT_Table_RealShubetsu(4, 4, "二ゴ失")
            daoUpdater.INSERT_Table_RealShubetsu(5, 4, "三ゴ失")
            daoUpdater.INSERT_Table_RealShubetsu(6, 4, "遊ゴ失")
            ' The バ失 rows use only 1, 2, 3 and 5 as the first argument.
            daoUpdater.INSERT_Table_RealShubetsu(1, 4, "投バ失")
            daoUpdater.INSERT_Table_RealShubetsu(2, 4, "捕バ失")
            daoUpdater.INSERT_Table_RealShubetsu(3, 4, "一バ失")
            daoUpdater.INSERT_Table_RealShubetsu(5, 4, "三バ失")
            ' 飛失 is the one 失 subgroup that covers every first argument from 1 to 9.
            daoUpdater.INSERT_Table_RealShubetsu(1, 4, "投飛失")
            daoUpdater.INSERT_Table_RealShubetsu(2, 4, "捕飛失")
            daoUpdater.INSERT_Table_RealShubetsu(3, 4, "一飛失")
            daoUpdater.INSERT_Table_RealShubetsu(4, 4, "二飛失")
            daoUpdater.INSERT_Table_RealShubetsu(5, 4, "三飛失")
            daoUpdater.INSERT_Table_RealShubetsu(6, 4, "遊飛失")
            daoUpdater.INSERT_Table_RealShubetsu(7, 4, "左飛失")
            daoUpdater.INSERT_Table_RealShubetsu(8, 4, "中飛失")
            daoUpdater.INSERT_Table_RealShubetsu(9, 4, "右飛失")
            ' 直失 covers 1 and 3 to 9, with no row for 2.
            daoUpdater.INSERT_Table_RealShubetsu(1, 4, "投直失")
            daoUpdater.INSERT_Table_RealShubetsu(3, 4, "一直失")
            daoUpdater.INSERT_Table_RealShubetsu(4, 4, "二直失")
            daoUpdater.INSERT_Table_RealShubetsu(5, 4, "三直失")
            daoUpdater.INSERT_Table_RealShubetsu(6, 4, "遊直失")
            daoUpdater.INSERT_Table_RealShubetsu(7, 4, "左直失")
            daoUpdater.INSERT_Table_RealShubetsu(8, 4, "中直失")
            daoUpdater.INSERT_Table_RealShubetsu(9, 4, "右直失")
            ' 犠打失 uses the same four first arguments as the バ失 rows (1, 2, 3 and 5), and the 犠飛失
            ' rows that follow use only 7, 8 and 9.
            daoUpdater.INSERT_Table_RealShubetsu(1, 4, "投犠打失")
            daoUpdater.INSERT_Table_RealShubetsu(2, 4, "捕犠打失")
            daoUpdater.INSERT_Table_RealShubetsu(3, 4, "一犠打失")
            daoUpdater.INSERT_Table_RealShubetsu(5, 4, "三犠打失")
            daoUpdater.INSERT_Table_RealShubetsu(7, 4, "左犠飛失")
            daoUpdater.INSERT_Table_RealShubetsu(8, 4, "中犠飛失")
            daoUpdater.INSERT_Table_RealShubetsu(9, 4, "右犠飛失")
            ' The remaining labels carry no leading position character. They are the only rows
            ' that use 0 as the first argument, and all of them use 3 as the second.
            daoUpdater.INSERT_Table_RealShubetsu(0, 3, "四球")
            daoUpdater.INSERT_Table_RealShubetsu(0, 3, "故四球")
            daoUpdater.INSERT_Table_RealShubetsu(0, 3, "死球")
            daoUpdater.INSERT_Table_RealShubetsu(0, 3, "打妨")
            daoUpdater.INSERT_Table_RealShubetsu(0, 3, "暴振逃")
            daoUpdater.INSERT_Table_RealShubetsu(0, 3, "捕振逃")
            daoUpdater.INSERT_Table_RealShubetsu(0, 3, "走妨")
            daoUpdater.INSERT_Table_RealShubetsu(0, 3, "野選")
            daoUpdater.INSERT_Table_RealShubetsu(0, 3, "犠打野選")
            ' Reached only after every insert above has returned, so a full run makes 125
            ' INSERT_Table_RealShubetsu calls on one DAO instance.
            Return 0
        Finally
            If (daoUpdater Is Nothing = False) Then daoUpdater.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Single-row form of the seeding above. The arguments go to the DAO unchanged, with no check
    ''' for range, empty text or an existing label. Always returns 0 when no exception occurs, so
    ''' the DAO's own result is not passed back.
    ''' </summary>
    Friend Function Modify_Table_INS_RealShubetsu(ByVal iIti As Integer, ByVal iSeisekiShubetsu As Integer, ByVal iNaiyo As String) As Integer
        ' Distinguished from the no-argument overload above only by its parameter list. A call
        ' with three arguments inserts one row, and a call with none inserts the whole list.
        Dim daoUpdater As Dao_DBModify = Nothing
        Try
            daoUpdater = New Dao_DBModify()
            ' Unlike the list above, this row uses a new DAO instance, so a caller that inserts
            ' labels one at a time creates and disposes a DAO per label.
            daoUpdater.INSERT_Table_RealShubetsu(iIti, iSeisekiShubetsu, iNaiyo)
            Return 0
        Finally
            If (daoUpdater Is Nothing = False) Then daoUpdater.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' First of five kiteiKijyun updates, 01 to 05. Each is a separate call with its own DAO, and
    ''' the caller decides which to run and in what order.
    ''' </summary>
    Friend Function Update_Taikaimei_kiteiKijyun_01() As Integer
        Dim daoUpdater As Dao_DBModify = Nothing
        Try
            daoUpdater = New Dao_DBModify()
            Return daoUpdater.Update_Taikaimei_kiteiKijyun_01()
        Finally
            If (daoUpdater Is Nothing = False) Then daoUpdater.Dispose()
        End Try
    End Function

    Friend Function Update_Taikaimei_kiteiKijyun_02() As Integer
        Dim daoUpdater As Dao_DBModify = Nothing
        Try
            daoUpdater = New Dao_DBModify()
            Return daoUpdater.Update_Taikaimei_kiteiKijyun_02()
        Finally
            If (daoUpdater Is Nothing = False) Then daoUpdater.Dispose()
        End Try
    End Function

    Friend Function Update_Taikaimei_kiteiKijyun_03() As Integer
        Dim daoUpdater As Dao_DBModify = Nothing
        Try
            daoUpdater = New Dao_DBModify()
            Return daoUpdater.Update_Taikaimei_kiteiKijyun_03()
        Finally
            If (daoUpdater Is Nothing = False) Then daoUpdater.Dispose()
        End Try
    End Function

    Friend Function Update_Taikaimei_kiteiKijyun_04() As Integer
        Dim daoUpdater As Dao_DBModify = Nothing
        Try
            daoUpdater = New Dao_DBModify()
            Return daoUpdater.Update_Taikaimei_kiteiKijyun_04()
        Finally
            If (daoUpdater Is Nothing = False) Then daoUpdater.Dispose()
        End Try
    End Function

    Friend Function Update_Taikaimei_kiteiKijyun_05() As Integer
        Dim daoUpdater As Dao_DBModify = Nothing
        Try
            daoUpdater = New Dao_DBModify()
            Return daoUpdater.Update_Taikaimei_kiteiKijyun_05()
        Finally
            If (daoUpdater Is Nothing = False) Then daoUpdater.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Uses Dao_SHIAI_JYOHO rather than Dao_DBModify. The table is returned as the DAO gives it.
    ''' </summary>
    Friend Function get_requiredItem_GameInfo() As DataTable
        ' The variable is named for its DAO class, but the pattern is unchanged: it is declared as
        ' Nothing, created in Try, and disposed in Finally only if it was created.
        Dim daoGameInfo As Dao_SHIAI_JYOHO = Nothing
        Try
            daoGameInfo = New Dao_SHIAI_JYOHO()
            Return daoGameInfo.get_requiredItem_GameInfo()
        Finally
            If (daoGameInfo Is Nothing = False) Then daoGameInfo.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Uses Dao_SENSHU_SEISEKI. The table is returned as the DAO gives it.
    ''' </summary>
    Friend Function get_requiredItem_PlayerResult() As DataTable
        ' Like the game-info check above, this returns a DataTable without inspecting it. Whether
        ' any rows came back is left to the caller.
        Dim daoPlayerResult As Dao_SENSHU_SEISEKI = Nothing
        Try
            daoPlayerResult = New Dao_SENSHU_SEISEKI()
            Return daoPlayerResult.get_requiredItem_PlayerResult()
        Finally
            If (daoPlayerResult Is Nothing = False) Then daoPlayerResult.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Uses Dao_SENSHU. The same DAO class also backs get_duplication_player below, but each call
    ''' gets its own instance.
    ''' </summary>
    Friend Function get_blank_playerName() As DataTable
        ' If the Dao_SENSHU constructor throws, daoSenshu stays Nothing and the guard in Finally
        ' skips Dispose.
        Dim daoSenshu As Dao_SENSHU = Nothing
        Try
            daoSenshu = New Dao_SENSHU()
            Return daoSenshu.get_blank_playerName()
        Finally
            If (daoSenshu Is Nothing = False) Then daoSenshu.Dispose()
        End Try
    End Function

    Friend Function get_duplication_player() As DataTable
        Dim daoSenshu As Dao_SENSHU = Nothing
        Try
            daoSenshu = New Dao_SENSHU()
            ' A new Dao_SENSHU instance is created here, even if get_blank_playerName ran just
            ' before.
            Return daoSenshu.get_duplication_player()
        Finally
            If (daoSenshu Is Nothing = False) Then daoSenshu.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Returns Dao_TAIKAIMEI.FillAll as is. Nothing is filtered or sorted here.
    ''' </summary>
    Friend Function GetTaikaiData() As DataTable
        ' Dao_TAIKAIMEI is used only here. The Modify_Table_Taikaimei* wrappers go through
        ' Dao_DBModify instead.
        Dim daoTaikaimei As Dao_TAIKAIMEI = Nothing
        Try
            daoTaikaimei = New Dao_TAIKAIMEI()
            Return daoTaikaimei.FillAll()
        Finally
            If (daoTaikaimei Is Nothing = False) Then daoTaikaimei.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Placed after the read-only getters but, like the other Modify_ wrappers, it calls
    ''' Dao_DBModify and passes the Integer back unchanged.
    ''' </summary>
    Friend Function Modify_Table_Kaijyomei() As Integer
        Dim daoUpdater As Dao_DBModify = Nothing
        Try
            daoUpdater = New Dao_DBModify()
            Return daoUpdater.Modify_Table_Kaijyomei()
        Finally
            If (daoUpdater Is Nothing = False) Then daoUpdater.Dispose()
        End Try

    End Function


    '' IDisposable
    Protected Overridable Sub Dispose(ByVal disposing As Boolean)
        ' This class holds nothing that needs releasing, because each method disposes its own DAO
        ' in Finally. The flag only records that Dispose has run, and a second call does nothing
        ' further.
        If Not Me.disposedValue Then
        End If
        ' Set outside the If, so it becomes True on every call. Because nothing else reads it, a
        ' second Dispose has no effect either way.
        Me.disposedValue = True
    End Sub

    ' このコードは、破棄可能なパターンを正しく実装できるように Visual Basic によって追加されました。
    Public Sub Dispose() Implements IDisposable.Dispose
        ' このコードを変更しないでください。クリーンアップ コードを上の Dispose (ByVal disposing As Boolean) に記述します。
        Dispose(True)
        ' Tells the runtime not to run a finalizer for this object. It is called after
        ' Dispose(True), so it is skipped if Dispose(True) throws.
        GC.SuppressFinalize(Me)
    End Sub

End Class
