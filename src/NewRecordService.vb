''' <summary>
''' Forwards every request for the per-game new-record data to Dao_NewRecord: one delete and a long
''' run of reads grouped into individual, one-team and two-team record sets. Each method opens its
''' own Dao_NewRecord in a Using block, makes exactly one call on it and returns that call's result
''' unchanged, so the DAO is disposed as soon as the result leaves the method or an exception
''' escapes. The class declares no fields, so these calls share no state here and can be made in any
''' order. Only the delete is given a transaction, which comes from the caller; every read builds
''' its DAO with the parameterless constructor, and the one read that takes an argument forwards it
''' untouched.
''' </summary>
Public Class NewRecordService
    Inherits NC.Fx.Data.FxDao


#Region "新記録　２複数ゲーム用・試合ごとのトーナメントのスコアから選手の記録を表示"

#Region "■個人[及び２チーム]用"

    ''' <summary>
    ''' 必要・こっちで指定されたレコードをDBファイルから削除する。
    ''' </summary>
    Friend Sub Delete_Record_This_time(ByVal tran As NC.Fx.Data.FxTransaction)
        ' The DAO is built on the caller's transaction, so the delete runs inside whatever unit of
        ' work the caller opened; nothing here commits or rolls back, and leaving the Using block
        ' only disposes the DAO, so finishing the transaction stays with the caller.
        Using dao As New Dao_NewRecord(tran)
            ' No argument is passed, so which rows count as this time's records is decided
            ' entirely inside Dao_NewRecord; an exception from the delete reaches the caller after
            ' the DAO has been disposed.
            dao.Delete_Record_This_time()
        End Using
    End Sub


#End Region

#Region "■個人用"
    ''' <summary>
    ''' 個人・1番目の記録：【打席数】【最多】
    ''' </summary>
    Friend Function Get_01_Player_Record_This_Time_Saita_Dasekisu() As DataTable
        ' Unlike the delete, this read gets a DAO with no transaction argument; the Return inside
        ' Using hands back the DataTable and then disposes the DAO, and that disposal also happens
        ' when the query throws.
        Using dao As New Dao_NewRecord
            Return dao.Record_This_Time_Saita_Dasekisu()
        End Using
    End Function
    ''' <summary>
    ''' 個人・2番目の記録：【打数】【最多】
    ''' </summary>
    Friend Function Get_02_Player_Record_This_Time_Saita_Dasuu() As DataTable
        ' Same shape as the first individual record: a fresh DAO, one query, and the result passed
        ' on with no filtering, sorting or row limit added here.
        Using dao As New Dao_NewRecord
            Return dao.Record_This_Time_Saita_Dasuu()
        End Using
    End Function
    ''' <summary>
    ''' 個人・3番目の記録：【安打】【最多】
    ''' </summary>
    Friend Function Get_03_Player_Record_This_Time_Saita_Anda() As DataTable
        ' The returned table is not checked here, so an empty or missing result reaches the caller
        ' exactly as the DAO produced it.
        Using dao As New Dao_NewRecord
            Return dao.Record_This_Time_Saita_Anda()
        End Using
    End Function


    ''' <summary>
    ''' 個人・4番目の記録：【得点】【最多】
    ''' </summary>
    Friend Function Get_04_Player_Record_This_Time_Saita_Tokuten() As DataTable
        ' Each of these getters opens a new DAO, so fetching all individual records one after
        ' another costs one DAO lifetime per record rather than a shared one.
        Using dao As New Dao_NewRecord
            Return dao.Record_This_Time_Saita_Tokuten()
        End Using
    End Function

    ''' <summary>
    ''' 個人・5番目の記録：【打点】【最多】
    ''' </summary>
    Friend Function Get_05_Player_Record_This_Time_Saita_Daten() As DataTable
        ' The individual and team versions of this record call separate DAO methods, so changing
        ' this query affects only the individual list.
        Using dao As New Dao_NewRecord
            Return dao.Record_This_Time_Saita_Daten()
        End Using
    End Function

    ''' <summary>
    ''' 個人・6番目の記録：【犠打】【最多】
    ''' </summary>
    Friend Function Get_06_Player_Record_This_Time_Saita_Gida() As DataTable
        ' Pure pass-through to Record_This_Time_Saita_Gida; any ranking or tie rule for the
        ' highest value lives in that DAO method.
        Using dao As New Dao_NewRecord
            Return dao.Record_This_Time_Saita_Gida()
        End Using
    End Function

    ''' <summary>
    ''' 個人・7番目の記録：【四死球】【最多】
    ''' </summary>
    Friend Function Get_07_Player_Record_This_Time_Saita_Shishikyu() As DataTable
        ' Forwards to the DAO's four-ball query; the result's columns are whatever that query
        ' selects, and this service does not rename or reshape them.
        Using dao As New Dao_NewRecord
            Return dao.Record_This_Time_Saita_Shishikyu()
        End Using
    End Function


    ''' <summary>
    ''' 個人・8番目の記録：【三振】【最多】
    ''' </summary>
    Friend Function Get_08_Player_Record_This_Time_Saita_Sanshin() As DataTable
        ' Forwards to Record_This_Time_Saita_Sanshin with no parameters, so the set of games
        ' considered is fixed by the DAO.
        Using dao As New Dao_NewRecord
            Return dao.Record_This_Time_Saita_Sanshin()
        End Using
    End Function

    ''' <summary>
    ''' 個人・9番目の記録：【盗塁】【最多】
    ''' </summary>
    Friend Function Get_09_Player_Record_This_Time_Saita_Tourui() As DataTable
        ' Stolen-base record, fetched with a new DAO and returned as-is.
        Using dao As New Dao_NewRecord
            Return dao.Record_This_Time_Saita_Tourui()
        End Using
    End Function


    ''' <summary>
    ''' 個人・10番目の記録：【残塁】【最多】
    ''' </summary>
    Friend Function Get_10_Player_Record_This_Time_Saita_Zanrui() As DataTable
        ' Left-on-base record; no row limit is applied here, so if several players share the top
        ' value, how many rows come back is the DAO's decision.
        Using dao As New Dao_NewRecord
            Return dao.Record_This_Time_Saita_Zanrui()
        End Using
    End Function


    ''' <summary>
    ''' 個人・11番目の記録：【二塁打】【最多】
    ''' </summary>
    Friend Function Get_11_Player_Record_This_Time_Saita_Niruida() As DataTable
        ' Forwards to Record_This_Time_Saita_Niruida; the name's spelling must match the DAO
        ' member exactly, so rename both together.
        Using dao As New Dao_NewRecord
            Return dao.Record_This_Time_Saita_Niruida()
        End Using
    End Function


    ''' <summary>
    ''' 個人・12番目の記録：【三塁打】【最多】
    ''' </summary>
    Friend Function Get_12_Player_Record_This_Time_Saita_Sanruida() As DataTable
        ' Triple record, passed through without change.
        Using dao As New Dao_NewRecord
            Return dao.Record_This_Time_Saita_Sanruida()
        End Using
    End Function


    ''' <summary>
    ''' 個人・13番目の記録：【本塁打】【最多】
    ''' </summary>
    Friend Function Get_13_Player_Record_This_Time_Saita_Honnruida() As DataTable
        ' Forwards to Record_This_Time_Saita_Honnruida, spelled with the doubled n used throughout
        ' these home-run members.
        Using dao As New Dao_NewRecord
            Return dao.Record_This_Time_Saita_Honnruida()
        End Using
    End Function


    ''' <summary>
    ''' 個人・14番目の記録：【補殺】【最多】
    ''' </summary>
    Friend Function Get_14_Player_Record_This_Time_Saita_Hosatsu() As DataTable
        ' Fielding record taken from the DAO unchanged; the player-side and team-side assist
        ' queries are independent.
        Using dao As New Dao_NewRecord
            Return dao.Record_This_Time_Saita_Hosatsu()
        End Using
    End Function


    ''' <summary>
    ''' 個人・15番目の記録：【刺殺】【最多】
    ''' </summary>
    Friend Function Get_15_Player_Record_This_Time_Saita_Shisatsu() As DataTable
        ' Putout record, forwarded with a fresh DAO.
        Using dao As New Dao_NewRecord
            Return dao.Record_This_Time_Saita_Shisatsu()
        End Using
    End Function


    ''' <summary>
    ''' 個人・16番目の記録：【失策】【最多】
    ''' </summary>
    Friend Function Get_16_Player_Record_This_Time_Saita_Shissaku() As DataTable
        ' Last of the batting and fielding maximum records for individuals; the pitching records
        ' follow.
        Using dao As New Dao_NewRecord
            Return dao.Record_This_Time_Saita_Shissaku()
        End Using
    End Function


    ''' <summary>
    ''' 個人・17番目の記録：【登板試合数】【最初】【初登板】
    ''' </summary>
    Friend Function Get_17_Player_Record_This_Time_Saisho_Tokyusu(ByVal cnt As Integer) As DataTable
        ' The only read in this service that takes an argument; cnt is not validated here, so zero
        ' or negative values reach the DAO as given.
        Using dao As New Dao_NewRecord
            ' cnt is forwarded unchanged, e.g. Get_17_Player_Record_This_Time_Saisho_Tokyusu(3)
            ' calls Record_This_Time_Saisho_Tokyusu(3); the matching one-team and two-team getters
            ' take no such count.
            Return dao.Record_This_Time_Saisho_Tokyusu(cnt)
        End Using
    End Function


    ''' <summary>
    ''' 個人・18番目の記録：【登板試合数】【最多】
    ''' </summary>
    Friend Function Get_18_Player_Record_This_Time_Saita_Tokyusu() As DataTable
        ' Pitching-appearance maximum, with no count argument, unlike the first-appearance getter
        ' just above.
        Using dao As New Dao_NewRecord
            Return dao.Record_This_Time_Saita_Tokyusu()
        End Using
    End Function


    ''' <summary>
    ''' 個人・19番目の記録：【延長登板試合数】【最多】【初延長戦登板】
    ''' </summary>
    Friend Function Get_19_Player_Record_This_Time_Saita_Enchou_Tokyusu() As DataTable
        ' Extra-inning appearance record; whether the first-extra-inning case and the maximum come
        ' back in one table is decided by the DAO query.
        Using dao As New Dao_NewRecord
            Return dao.Record_This_Time_Saita_Enchou_Tokyusu()
        End Using
    End Function


    ''' <summary>
    ''' 個人・20番目の記録：【被安打数】【最初】【ノーヒットノーラン】
    ''' </summary>
    Friend Function Get_20_Player_Record_This_Time_Saisho_HiAnda() As DataTable
        ' Forwards to the DAO's hits-allowed query for the first-occurrence case; any zero-hit
        ' condition is applied there, not here.
        Using dao As New Dao_NewRecord
            Return dao.Record_This_Time_Saisho_HiAnda()
        End Using
    End Function


    ''' <summary>
    ''' 個人・21番目の記録：【被安打数】【最多】
    ''' </summary>
    Friend Function Get_21_Player_Record_This_Time_Saita_HiAnda() As DataTable
        ' Hits-allowed maximum, a separate DAO query from the first-occurrence record above.
        Using dao As New Dao_NewRecord
            Return dao.Record_This_Time_Saita_HiAnda()
        End Using
    End Function


    ''' <summary>
    ''' 個人・22番目の記録：【失点】【最多】
    ''' </summary>
    Friend Function Get_22_Player_Record_This_Time_Saita_Shitten() As DataTable
        ' Runs-allowed record, forwarded unchanged.
        Using dao As New Dao_NewRecord
            Return dao.Record_This_Time_Saita_Shitten()
        End Using
    End Function


    ''' <summary>
    ''' 個人・23番目の記録：【自責点】【最多】
    ''' </summary>
    Friend Function Get_23_Player_Record_This_Time_Saita_Jisekiten() As DataTable
        ' Earned-run record, forwarded unchanged; the split between runs and earned runs is made
        ' in the DAO.
        Using dao As New Dao_NewRecord
            Return dao.Record_This_Time_Saita_Jisekiten()
        End Using
    End Function


    ''' <summary>
    ''' 個人・24番目の記録：【被四死球】【最多】
    ''' </summary>
    Friend Function Get_24_Player_Record_This_Time_Saita_Yoshishikyu() As DataTable
        ' Walks-allowed record with a fresh DAO and no added logic.
        Using dao As New Dao_NewRecord
            ' Called without parentheses, which Visual Basic accepts for a member with no
            ' arguments; it behaves the same as the other calls.
            Return dao.Record_This_Time_Saita_Yoshishikyu
        End Using
    End Function


    ''' <summary>
    ''' 個人・25番目の記録：【奪三振数】【最多】
    ''' </summary>
    Friend Function Get_25_Player_Record_This_Time_Saita_Datsusanshin() As DataTable
        ' Strikeout record for pitchers, passed straight through.
        Using dao As New Dao_NewRecord
            Return dao.Record_This_Time_Saita_Datsusanshin()
        End Using
    End Function


    ''' <summary>
    ''' 個人・26番目の記録：【被本塁打数】【最多】
    ''' </summary>
    Friend Function Get_26_Player_Record_This_Time_Saita_Hihonruida() As DataTable
        ' Home-runs-allowed record, forwarded unchanged.
        Using dao As New Dao_NewRecord
            Return dao.Record_This_Time_Saita_Hihonruida()
        End Using
    End Function


    ''' <summary>
    ''' 個人・27番目の記録：【完全試合】簡易版
    ''' </summary>
    Friend Function Get_27_Player_Record_This_Time_Saita_Kanzen_Shiai() As DataTable
        ' How a perfect game is detected is entirely inside Record_This_Time_Saita_Kanzen_Shiai;
        ' this method adds no condition of its own.
        Using dao As New Dao_NewRecord
            Return dao.Record_This_Time_Saita_Kanzen_Shiai()
        End Using
    End Function

    ''' <summary>
    ''' 個人・28番目の記録：【無安打】【無得点】試合
    ''' </summary>
    Friend Function Get_28_Player_Record_This_Time_Saita_Muanda_Mutokuten_Shiai() As DataTable
        ' Last individual record; like the perfect-game getter, the game condition is applied
        ' wholly by the DAO.
        Using dao As New Dao_NewRecord
            Return dao.Record_This_Time_Saita_Muanda_Mutokuten_Shiai()
        End Using
    End Function

#End Region

#Region "■１チーム用"
    ''' <summary>
    ''' 1チーム・1番目の記録：【打席数】【最多】
    ''' </summary>
    Friend Function Get_01_1Team_Record_This_Time_1Team_Saita_Dasekisu() As DataTable
        ' The one-team set mirrors the individual set but calls DAO members with 1Team in their
        ' names, so the two sets can diverge independently.
        Using dao As New Dao_NewRecord
            Return dao.Record_This_Time_1Team_Saita_Dasekisu()
        End Using
    End Function
    ''' <summary>
    ''' 1チーム・2番目の記録：【打数】【最多】
    ''' </summary>
    Friend Function Get_02_1Team_Record_This_Time_1Team_Saita_Dasuu() As DataTable
        ' Team at-bat record, forwarded with a new DAO.
        Using dao As New Dao_NewRecord
            Return dao.Record_This_Time_1Team_Saita_Dasuu()
        End Using
    End Function
    ''' <summary>
    ''' 1チーム・3番目の記録：【安打】【最多】
    ''' </summary>
    Friend Function Get_03_1Team_Record_This_Time_1Team_Saita_Anda() As DataTable
        ' Team hit record, passed through as-is.
        Using dao As New Dao_NewRecord
            Return dao.Record_This_Time_1Team_Saita_Anda()
        End Using
    End Function


    ''' <summary>
    ''' 1チーム・4番目の記録：【得点】【最多】
    ''' </summary>
    Friend Function Get_04_1Team_Record_This_Time_1Team_Saita_Tokuten() As DataTable
        ' Team run record; no check is made on the returned table.
        Using dao As New Dao_NewRecord
            Return dao.Record_This_Time_1Team_Saita_Tokuten()
        End Using
    End Function

    ''' <summary>
    ''' 1チーム・5番目の記録：【打点】【最多】
    ''' </summary>
    Friend Function Get_05_1Team_Record_This_Time_1Team_Saita_Daten() As DataTable
        ' Team RBI record, forwarded unchanged.
        Using dao As New Dao_NewRecord
            Return dao.Record_This_Time_1Team_Saita_Daten()
        End Using
    End Function

    ''' <summary>
    ''' 1チーム・6番目の記録：【犠打】【最多】
    ''' </summary>
    Friend Function Get_06_1Team_Record_This_Time_1Team_Saita_Gida() As DataTable
        ' Team sacrifice record, forwarded unchanged.
        Using dao As New Dao_NewRecord
            Return dao.Record_This_Time_1Team_Saita_Gida()
        End Using
    End Function

    ''' <summary>
    ''' 1チーム・7番目の記録：【四死球】【最多】
    ''' </summary>
    Friend Function Get_07_1Team_Record_This_Time_1Team_Saita_Shishikyu() As DataTable
        ' Team walk and hit-by-pitch record, forwarded unchanged.
        Using dao As New Dao_NewRecord
            Return dao.Record_This_Time_1Team_Saita_Shishikyu()
        End Using
    End Function


    ''' <summary>
    ''' 1チーム・8番目の記録：【三振】【最多】
    ''' </summary>
    Friend Function Get_08_1Team_Record_This_Time_1Team_Saita_Sanshin() As DataTable
        ' Team strikeout record, forwarded unchanged.
        Using dao As New Dao_NewRecord
            Return dao.Record_This_Time_1Team_Saita_Sanshin()
        End Using
    End Function

    ''' <summary>
    ''' 1チーム・9番目の記録：【盗塁】【最多】
    ''' </summary>
    Friend Function Get_09_1Team_Record_This_Time_1Team_Saita_Tourui() As DataTable
        ' Team stolen-base record, forwarded unchanged.
        Using dao As New Dao_NewRecord
            Return dao.Record_This_Time_1Team_Saita_Tourui()
        End Using
    End Function


    ''' <summary>
    ''' 1チーム・10番目の記録：【残塁】【最多】
    ''' </summary>
    Friend Function Get_10_1Team_Record_This_Time_1Team_Saita_Zanrui() As DataTable
        ' Team left-on-base record, forwarded unchanged.
        Using dao As New Dao_NewRecord
            Return dao.Record_This_Time_1Team_Saita_Zanrui()
        End Using
    End Function


    ''' <summary>
    ''' 1チーム・11番目の記録：【二塁打】【最多】
    ''' </summary>
    Friend Function Get_11_1Team_Record_This_Time_1Team_Saita_Niruida() As DataTable
        ' Team double record, forwarded unchanged.
        Using dao As New Dao_NewRecord
            Return dao.Record_This_Time_1Team_Saita_Niruida()
        End Using
    End Function


    ''' <summary>
    ''' 1チーム・12番目の記録：【三塁打】【最多】
    ''' </summary>
    Friend Function Get_12_1Team_Record_This_Time_1Team_Saita_Sanruida() As DataTable
        ' Team triple record, forwarded unchanged.
        Using dao As New Dao_NewRecord
            Return dao.Record_This_Time_1Team_Saita_Sanruida()
        End Using
    End Function


    ''' <summary>
    ''' 1チーム・13番目の記録：【本塁打】【最多】
    ''' </summary>
    Friend Function Get_13_1Team_Record_This_Time_1Team_Saita_Honnruida() As DataTable
        ' Team home-run record, forwarded to the 1Team member with the same doubled-n spelling.
        Using dao As New Dao_NewRecord
            Return dao.Record_This_Time_1Team_Saita_Honnruida()
        End Using
    End Function


    ''' <summary>
    ''' 1チーム・14番目の記録：【補殺】【最多】
    ''' </summary>
    Friend Function Get_14_1Team_Record_This_Time_1Team_Saita_Hosatsu() As DataTable
        ' Team assist record, forwarded unchanged.
        Using dao As New Dao_NewRecord
            Return dao.Record_This_Time_1Team_Saita_Hosatsu()
        End Using
    End Function


    ''' <summary>
    ''' 1チーム・15番目の記録：【刺殺】【最多】
    ''' </summary>
    Friend Function Get_15_1Team_Record_This_Time_1Team_Saita_Shisatsu() As DataTable
        ' Team putout record, forwarded unchanged.
        Using dao As New Dao_NewRecord
            Return dao.Record_This_Time_1Team_Saita_Shisatsu()
        End Using
    End Function


    ''' <summary>
    ''' 1チーム・16番目の記録：【失策】【最多】
    ''' </summary>
    Friend Function Get_16_1Team_Record_This_Time_1Team_Saita_Shissaku() As DataTable
        ' Team error record, forwarded unchanged.
        Using dao As New Dao_NewRecord
            Return dao.Record_This_Time_1Team_Saita_Shissaku()
        End Using
    End Function


    ''' <summary>
    ''' 1チーム・17番目の記録：【登板試合数】【最初】【初登板】
    ''' </summary>
    Friend Function Record_This_Time_1Team_Saisho_Tokyusu() As DataTable
        ' This getter carries no Get_ prefix, and from here on the number in each one-team Get_
        ' name is one below the ordinal in its summary, e.g.
        ' Get_17_1Team_Record_This_Time_1Team_Saita_Tokyusu is the 18th record; callers bind by
        ' method name, so keep names stable.
        Using dao As New Dao_NewRecord
            Return dao.Record_This_Time_1Team_Saisho_Tokyusu()
        End Using
    End Function


    ''' <summary>
    ''' 1チーム・18番目の記録：【登板試合数】【最多】
    ''' </summary>
    Friend Function Get_17_1Team_Record_This_Time_1Team_Saita_Tokyusu() As DataTable
        ' Team pitching-appearance maximum, forwarded unchanged.
        Using dao As New Dao_NewRecord
            Return dao.Record_This_Time_1Team_Saita_Tokyusu()
        End Using
    End Function


    ''' <summary>
    ''' 1チーム・19番目の記録：【延長登板試合数】【最多】【初延長戦登板】
    ''' </summary>
    Friend Function Get_18_1Team_Record_This_Time_Saita_1Team_Enchou_Tokyusu() As DataTable
        ' Calls Record_This_Time_Saita_1Team_Enchou_Tokyusu, where 1Team sits after Saita, unlike
        ' most one-team members.
        Using dao As New Dao_NewRecord
            Return dao.Record_This_Time_Saita_1Team_Enchou_Tokyusu()
        End Using
    End Function


    ''' <summary>
    ''' 1チーム・20番目の記録：【被安打数】【最初】【ノーヒットノーラン】
    ''' </summary>
    Friend Function Get_19_1Team_Record_This_Time_1Team_Saisho_HiAnda() As DataTable
        ' First-occurrence hits-allowed record for one team; the zero-hit condition, if any, is
        ' applied by the DAO.
        Using dao As New Dao_NewRecord
            Return dao.Record_This_Time_1Team_Saisho_HiAnda()
        End Using
    End Function


    ''' <summary>
    ''' 1チーム・21番目の記録：【被安打数】【最多】
    ''' </summary>
    Friend Function Get_20_1Team_Record_This_Time_1Team_Saita_HiAnda() As DataTable
        ' Team hits-allowed maximum, forwarded unchanged.
        Using dao As New Dao_NewRecord
            Return dao.Record_This_Time_1Team_Saita_HiAnda()
        End Using
    End Function


    ''' <summary>
    ''' 1チーム・22番目の記録：【失点】【最多】
    ''' </summary>
    Friend Function Get_21_1Team_Record_This_Time_1Team_Saita_Shitten() As DataTable
        ' Team runs-allowed record, forwarded unchanged.
        Using dao As New Dao_NewRecord
            Return dao.Record_This_Time_1Team_Saita_Shitten()
        End Using
    End Function


    ''' <summary>
    ''' 1チーム・23番目の記録：【自責点】【最多】
    ''' </summary>
    Friend Function Get_22_1Team_Record_This_Time_1Team_Saita_Jisekiten() As DataTable
        ' Team earned-run record, forwarded unchanged.
        Using dao As New Dao_NewRecord
            Return dao.Record_This_Time_1Team_Saita_Jisekiten()
        End Using
    End Function


    ''' <summary>
    ''' 1チーム・24番目の記録：【被四死球】【最多】
    ''' </summary>
    Friend Function Get_23_1Team_Record_This_Time_1Team_Saita_Yoshishikyu() As DataTable
        ' Team walks-allowed record, forwarded unchanged.
        Using dao As New Dao_NewRecord
            ' Also called without parentheses, which works the same for a member with no
            ' arguments.
            Return dao.Record_This_Time_1Team_Saita_Yoshishikyu
        End Using
    End Function


    ''' <summary>
    ''' 1チーム・25番目の記録：【奪三振数】【最多】
    ''' </summary>
    Friend Function Get_24_1Team_Record_This_Time_1Team_Saita_Datsusanshin() As DataTable
        ' Team strikeout-by-pitchers record, forwarded unchanged.
        Using dao As New Dao_NewRecord
            Return dao.Record_This_Time_1Team_Saita_Datsusanshin()
        End Using
    End Function


    ''' <summary>
    ''' 1チーム・26番目の記録：【被本塁打数】【最多】
    ''' </summary>
    Friend Function Get_25_1Team_Record_This_Time_1Team_Saita_Hihonruida() As DataTable
        ' Team home-runs-allowed record, forwarded unchanged.
        Using dao As New Dao_NewRecord
            Return dao.Record_This_Time_1Team_Saita_Hihonruida()
        End Using
    End Function

    ''' <summary>
    ''' 1チーム・27番目の記録：【最低守備率】
    ''' </summary>
    Friend Function Get_26_1Team_Record_This_Time_1Team_Saitei_Syubiritsu() As DataTable
        ' Rate records are computed and ordered entirely in the DAO; this service neither divides
        ' nor rounds, so division by zero or precision is handled there if anywhere.
        Using dao As New Dao_NewRecord
            Return dao.Record_This_Time_1Team_Saitei_Syubiritsu()
        End Using
    End Function

    ''' <summary>
    ''' 1チーム・28番目の記録：【最高打撃率】
    ''' </summary>
    Friend Function Get_27_1Team_Record_This_Time_1Team_Saikou_Dagekiritsu() As DataTable
        ' Highest batting-rate record; the DAO chooses the direction of the ordering, this method
        ' only returns its table.
        Using dao As New Dao_NewRecord
            Return dao.Record_This_Time_1Team_Saikou_Dagekiritsu()
        End Using
    End Function

    ''' <summary>
    ''' 1チーム・29番目の記録：【最低打撃率】
    ''' </summary>
    Friend Function Get_28_1Team_Record_This_Time_1Team_Saitei_Dagekiritsu() As DataTable
        ' Lowest batting-rate record, the counterpart of the getter above, through a separate DAO
        ' query.
        Using dao As New Dao_NewRecord
            Return dao.Record_This_Time_1Team_Saitei_Dagekiritsu()
        End Using
    End Function

#End Region

#Region "■２チーム用"
    ''' <summary>
    ''' ２チーム用　チーム記録　１番目 【打席数】【最多】
    ''' </summary>
    Friend Function Get_01_2Team_Record_This_Time_2Team_Saita_Dasekisu() As DataTable
        ' The two-team set calls DAO members with 2Team in their names and covers a different list
        ' than the one-team set, e.g. it has game-time records and no hits-allowed maximum.
        Using dao As New Dao_NewRecord
            Return dao.Record_This_Time_2Team_Saita_Dasekisu()
        End Using
    End Function
    ''' <summary>
    ''' ２チーム用　チーム記録　２番目 【打数】【最多】
    ''' </summary>
    Friend Function Get_02_2Team_Record_This_Time_2Team_Saita_Dasuu() As DataTable
        ' Two-team at-bat record, forwarded unchanged.
        Using dao As New Dao_NewRecord
            Return dao.Record_This_Time_2Team_Saita_Dasuu()
        End Using
    End Function
    ''' <summary>
    ''' ２チーム用　チーム記録　３番目 【安打】【最多】
    ''' </summary>
    Friend Function Get_03_2Team_Record_This_Time_2Team_Saita_Anda() As DataTable
        ' Two-team hit record, forwarded unchanged.
        Using dao As New Dao_NewRecord
            Return dao.Record_This_Time_2Team_Saita_Anda()
        End Using
    End Function


    ''' <summary>
    ''' ２チーム用　チーム記録　４番目 【得点】【最多】
    ''' </summary>
    Friend Function Get_04_2Team_Record_This_Time_2Team_Saita_Tokuten() As DataTable
        ' Two-team run record, forwarded unchanged.
        Using dao As New Dao_NewRecord
            Return dao.Record_This_Time_2Team_Saita_Tokuten()
        End Using
    End Function

    ''' <summary>
    ''' ２チーム用　チーム記録　5番目 【打点】【最多】
    ''' </summary>
    Friend Function Get_05_2Team_Record_This_Time_2Team_Saita_Daten() As DataTable
        ' Two-team RBI record, forwarded unchanged.
        Using dao As New Dao_NewRecord
            Return dao.Record_This_Time_2Team_Saita_Daten()
        End Using
    End Function

    ''' <summary>
    ''' ２チーム用　チーム記録　6番目 【犠打】【最多】
    ''' </summary>
    Friend Function Get_06_2Team_Record_This_Time_2Team_Saita_Gida() As DataTable
        ' Two-team sacrifice record, forwarded unchanged.
        Using dao As New Dao_NewRecord
            Return dao.Record_This_Time_2Team_Saita_Gida()
        End Using
    End Function

    ''' <summary>
    ''' ２チーム用　チーム記録　7番目 【四死球】【最多】
    ''' </summary>
    Friend Function Get_07_2Team_Record_This_Time_2Team_Saita_Shishikyu() As DataTable
        ' Two-team walk and hit-by-pitch record, forwarded unchanged.
        Using dao As New Dao_NewRecord
            Return dao.Record_This_Time_2Team_Saita_Shishikyu()
        End Using
    End Function


    ''' <summary>
    ''' ２チーム用　チーム記録　8番目 【三振】【最多】
    ''' </summary>
    Friend Function Get_08_2Team_Record_This_Time_2Team_Saita_Sanshin() As DataTable
        ' Two-team strikeout record, forwarded unchanged.
        Using dao As New Dao_NewRecord
            Return dao.Record_This_Time_2Team_Saita_Sanshin()
        End Using
    End Function

    ''' <summary>
    ''' ２チーム用　チーム記録　9番目 【盗塁】【最多】
    ''' </summary>
    Friend Function Get_09_2Team_Record_This_Time_2Team_Saita_Tourui() As DataTable
        ' Two-team stolen-base record, forwarded unchanged.
        Using dao As New Dao_NewRecord
            Return dao.Record_This_Time_2Team_Saita_Tourui()
        End Using
    End Function


    ''' <summary>
    ''' ２チーム用　チーム記録　10番目 【残塁】【最多】
    ''' </summary>
    Friend Function Get_10_2Team_Record_This_Time_2Team_Saita_Zanrui() As DataTable
        ' Two-team left-on-base record, forwarded unchanged.
        Using dao As New Dao_NewRecord
            Return dao.Record_This_Time_2Team_Saita_Zanrui()
        End Using
    End Function


    ''' <summary>
    ''' ２チーム用　チーム記録　11番目 【二塁打】【最多】
    ''' </summary>
    Friend Function Get_11_2Team_Record_This_Time_2Team_Saita_Niruida() As DataTable
        ' Two-team double record, forwarded unchanged.
        Using dao As New Dao_NewRecord
            Return dao.Record_This_Time_2Team_Saita_Niruida()
        End Using
    End Function


    ''' <summary>
    ''' ２チーム用　チーム記録　12番目 【三塁打】【最多】
    ''' </summary>
    Friend Function Get_12_2Team_Record_This_Time_2Team_Saita_Sanruida() As DataTable
        ' Two-team triple record, forwarded unchanged.
        Using dao As New Dao_NewRecord
            Return dao.Record_This_Time_2Team_Saita_Sanruida()
        End Using
    End Function


    ''' <summary>
    ''' ２チーム用　チーム記録　13番目 【本塁打】【最多】
    ''' </summary>
    Friend Function Get_13_2Team_Record_This_Time_2Team_Saita_Honnruida() As DataTable
        ' Two-team home-run record, forwarded unchanged.
        Using dao As New Dao_NewRecord
            Return dao.Record_This_Time_2Team_Saita_Honnruida()
        End Using
    End Function


    ''' <summary>
    ''' ２チーム用　チーム記録　14番目 【補殺】【最多】
    ''' </summary>
    Friend Function Get_14_2Team_Record_This_Time_2Team_Saita_Hosatsu() As DataTable
        ' Two-team assist record, forwarded unchanged.
        Using dao As New Dao_NewRecord
            Return dao.Record_This_Time_2Team_Saita_Hosatsu()
        End Using
    End Function


    ''' <summary>
    ''' ２チーム用　チーム記録　15番目 【刺殺】【最多】
    ''' </summary>
    Friend Function Get_15_2Team_Record_This_Time_2Team_Saita_Shisatsu() As DataTable
        ' Two-team putout record, forwarded unchanged.
        Using dao As New Dao_NewRecord
            Return dao.Record_This_Time_2Team_Saita_Shisatsu()
        End Using
    End Function


    ''' <summary>
    ''' ２チーム用　チーム記録　16番目 【失策】【最多】
    ''' </summary>
    Friend Function Get_16_2Team_Record_This_Time_2Team_Saita_Shissaku() As DataTable
        ' Two-team error record, forwarded unchanged.
        Using dao As New Dao_NewRecord
            Return dao.Record_This_Time_2Team_Saita_Shissaku()
        End Using
    End Function


    ''' <summary>
    ''' ２チーム用　チーム記録　17番目 【登板試合数】【最初】【初登板】
    ''' </summary>
    Friend Function Get_17_2Team_Record_This_Time_2Team_Saisho_Tokyusu() As DataTable
        ' Takes no count, unlike the individual first-appearance getter, so any limit is fixed
        ' inside the DAO.
        Using dao As New Dao_NewRecord
            Return dao.Record_This_Time_2Team_Saisho_Tokyusu()
        End Using
    End Function


    ''' <summary>
    ''' ２チーム用　チーム記録　18番目 【登板試合数】【最多】
    ''' </summary>
    Friend Function Get_18_2Team_Record_This_Time_2Team_Saita_Tokyusu() As DataTable
        ' Two-team pitching-appearance maximum, forwarded unchanged.
        Using dao As New Dao_NewRecord
            Return dao.Record_This_Time_2Team_Saita_Tokyusu()
        End Using
    End Function


    ''' <summary>
    ''' ２チーム用　チーム記録　19番目 【延長登板試合数】【最多】【初延長戦登板】
    ''' </summary>
    Friend Function Get_19_2Team_Record_This_Time_Saita_2Team_Enchou_Tokyusu() As DataTable
        ' Like its one-team counterpart, the DAO member places 2Team after Saita in its name.
        Using dao As New Dao_NewRecord
            Return dao.Record_This_Time_Saita_2Team_Enchou_Tokyusu()
        End Using
    End Function


    ''' <summary>
    ''' ２チーム用　チーム記録　20番目 【被安打数】【最初】【ノーヒットノーラン】
    ''' </summary>
    Friend Function Get_20_2Team_Record_This_Time_2Team_Saisho_HiAnda() As DataTable
        ' First-occurrence hits-allowed record across two teams, forwarded unchanged.
        Using dao As New Dao_NewRecord
            Return dao.Record_This_Time_2Team_Saisho_HiAnda()
        End Using
    End Function


    ''' <summary>
    ''' ２チーム用　チーム記録　21番目 【自責点】【最多】
    ''' </summary>
    Friend Function Get_21_2Team_Record_This_Time_2Team_Saita_Jisekiten() As DataTable
        ' Two-team earned-run record; here the number in the name matches the summary ordinal
        ' again.
        Using dao As New Dao_NewRecord
            Return dao.Record_This_Time_2Team_Saita_Jisekiten()
        End Using
    End Function


    ''' <summary>
    ''' ２チーム用　チーム記録　22番目 【最低守備率】
    ''' </summary>
    Friend Function Get_22_2Team_Record_This_Time_2Team_Saitei_Syubiritsu() As DataTable
        ' Lowest fielding-rate record for two teams; any rate arithmetic is in the DAO.
        Using dao As New Dao_NewRecord
            Return dao.Record_This_Time_2Team_Saitei_Syubiritsu()
        End Using
    End Function

    ''' <summary>
    ''' ２チーム用　チーム記録　23番目 【最高打撃率】
    ''' </summary>
    Friend Function Get_23_2Team_Record_This_Time_2Team_Saikou_Dagekiritsu() As DataTable
        ' Highest batting-rate record for two teams, forwarded unchanged.
        Using dao As New Dao_NewRecord
            Return dao.Record_This_Time_2Team_Saikou_Dagekiritsu()
        End Using
    End Function

    ''' <summary>
    ''' ２チーム用　チーム記録　24番目　【最低打撃率】
    ''' </summary>
    Friend Function Get_24_2Team_Record_This_Time_2Team_Saitei_Dagekiritsu() As DataTable
        ' Lowest batting-rate record for two teams, forwarded unchanged.
        Using dao As New Dao_NewRecord
            Return dao.Record_This_Time_2Team_Saitei_Dagekiritsu()
        End Using
    End Function

    ''' <summary>
    ''' ２チーム用　チーム記録　25番目　【最短試合時間】
    ''' </summary>
    Friend Function Get_25_2Team_Record_This_Time_2Team_Saitan_Shiai_Jikan() As DataTable
        ' Shortest game-time record; how time is stored and compared is the DAO's concern, and the
        ' value comes back in whatever form the query returns.
        Using dao As New Dao_NewRecord
            Return dao.Record_This_Time_2Team_Saitan_Shiai_Jikan()
        End Using
    End Function


    ''' <summary>
    ''' ２チーム用　チーム記録　26番目　【最長試合時間】
    ''' </summary>
    Friend Function Get_26_2Team_Record_This_Time_2Team_Saichou_Shiai_Jikan() As DataTable
        ' Longest game-time record, a separate DAO query from the shortest one.
        Using dao As New Dao_NewRecord
            Return dao.Record_This_Time_2Team_Saichou_Shiai_Jikan()
        End Using
    End Function


    ''' <summary>
    ''' ２チーム用　チーム記録　27番目　【最長延長時間】
    ''' </summary>
    Friend Function Get_27_2Team_Record_This_Time_2Team_Saichou_Enchou_Jikan() As DataTable
        ' Longest extra-inning time record, forwarded unchanged.
        Using dao As New Dao_NewRecord
            Return dao.Record_This_Time_2Team_Saichou_Enchou_Jikan()
        End Using
    End Function


    ''' <summary>
    ''' ２チーム用　チーム記録　28番目　【最長延長回数】
    ''' </summary>
    Friend Function Get_28_2Team_Record_This_Time_2Team_Saichou_Enchou_Kaisuu() As DataTable

        ' Longest extra-inning count record, the last two-team getter, built the same way as all
        ' the others: one DAO, one call, result returned as-is.
        Using dao As New Dao_NewRecord
            Return dao.Record_This_Time_2Team_Saichou_Enchou_Kaisuu()
        End Using
    End Function


#End Region

#End Region


End Class
