' Writes one game's batting-order detail to the Ｔ打順表_SUB table by building a parameterized UPDATE
' and passing it to the inherited DoUpdate. UpdateSubK first flattens two DataTables into ninety
' named parameters: thirty slots each for ＩＤ, 打方 and 通算成績番号. It then appends a SET clause that
' refers to those names, and a WHERE clause keyed on the game number and date from the first row
' of gameInfoDt. The names added to the parameter list must match the placeholder names in the SQL
' text, so a slot that is added or renamed has to change in both blocks.
Option Strict Off
Option Explicit On

Imports NC.Fx.Data
Imports System.Text

Partial Public Class Dao_TDAJYUNHYO
    Inherits FxDao

    '------------------------------------------
    '機能：Ｔ打順表_SUB UPDATE処理
    '------------------------------------------
    Friend Function UpdateSubK(ByVal senpatsuSDt As DataTable, ByVal hikaeSDt As DataTable, ByVal senpatsuKDt As DataTable, ByVal hikaeKDt As DataTable, ByVal gameInfoDt As DataTable) As Integer

        '項目設定
        Dim useParams As New FxParameterList
        ' Each value is built from a cell's ToString passed through NullHenkan, and the DbType
        ' states the type the parameter is declared as. The row indexes are fixed, so senpatsuKDt
        ' needs at least ten rows, hikaeKDt at least twenty and gameInfoDt at least one. With
        ' fewer rows, Rows(n) throws IndexOutOfRangeException before any SQL is built. A missing
        ' column name throws ArgumentException.
        With useParams
            '基本情報
            .Add("後ＩＤ１", DbType.Int64, NullHenkan(senpatsuKDt.Rows(0)("ＩＤ１").ToString))         '後ＩＤ1
            ' Slots one to ten read senpatsuKDt in row order, so slot n takes row n minus one;
            ' here slot 2 is Rows(1). Only the ＩＤ１ column of each row is read.
            .Add("後ＩＤ２", DbType.Int64, NullHenkan(senpatsuKDt.Rows(1)("ＩＤ１").ToString))         '後ＩＤ2
            .Add("後ＩＤ３", DbType.Int64, NullHenkan(senpatsuKDt.Rows(2)("ＩＤ１").ToString))         '後ＩＤ3
            .Add("後ＩＤ４", DbType.Int64, NullHenkan(senpatsuKDt.Rows(3)("ＩＤ１").ToString))         '後ＩＤ4
            .Add("後ＩＤ５", DbType.Int64, NullHenkan(senpatsuKDt.Rows(4)("ＩＤ１").ToString))         '後ＩＤ5
            .Add("後ＩＤ６", DbType.Int64, NullHenkan(senpatsuKDt.Rows(5)("ＩＤ１").ToString))         '後ＩＤ6
            .Add("後ＩＤ７", DbType.Int64, NullHenkan(senpatsuKDt.Rows(6)("ＩＤ１").ToString))         '後ＩＤ7
            .Add("後ＩＤ８", DbType.Int64, NullHenkan(senpatsuKDt.Rows(7)("ＩＤ１").ToString))         '後ＩＤ8
            .Add("後ＩＤ９", DbType.Int64, NullHenkan(senpatsuKDt.Rows(8)("ＩＤ１").ToString))         '後ＩＤ9
            .Add("後ＩＤ１０", DbType.Int64, NullHenkan(senpatsuKDt.Rows(9)("ＩＤ１").ToString))         '後ＩＤ10
            ' Slots eleven to thirty switch to hikaeKDt and restart at its row 0, so slot n takes
            ' hikaeKDt row n minus eleven. For example, 後ＩＤ１５ comes from Rows(4).
            .Add("後ＩＤ１１", DbType.Int64, NullHenkan(hikaeKDt.Rows(0)("ＩＤ１").ToString))         '後ＩＤ11
            .Add("後ＩＤ１２", DbType.Int64, NullHenkan(hikaeKDt.Rows(1)("ＩＤ１").ToString))         '後ＩＤ12
            .Add("後ＩＤ１３", DbType.Int64, NullHenkan(hikaeKDt.Rows(2)("ＩＤ１").ToString))         '後ＩＤ13
            .Add("後ＩＤ１４", DbType.Int64, NullHenkan(hikaeKDt.Rows(3)("ＩＤ１").ToString))         '後ＩＤ14
            .Add("後ＩＤ１５", DbType.Int64, NullHenkan(hikaeKDt.Rows(4)("ＩＤ１").ToString))         '後ＩＤ15
            .Add("後ＩＤ１６", DbType.Int64, NullHenkan(hikaeKDt.Rows(5)("ＩＤ１").ToString))         '後ＩＤ16
            .Add("後ＩＤ１７", DbType.Int64, NullHenkan(hikaeKDt.Rows(6)("ＩＤ１").ToString))         '後ＩＤ17
            .Add("後ＩＤ１８", DbType.Int64, NullHenkan(hikaeKDt.Rows(7)("ＩＤ１").ToString))         '後ＩＤ18
            .Add("後ＩＤ１９", DbType.Int64, NullHenkan(hikaeKDt.Rows(8)("ＩＤ１").ToString))         '後ＩＤ19
            .Add("後ＩＤ２０", DbType.Int64, NullHenkan(hikaeKDt.Rows(9)("ＩＤ１").ToString))         '後ＩＤ20
            .Add("後ＩＤ２１", DbType.Int64, NullHenkan(hikaeKDt.Rows(10)("ＩＤ１").ToString))         '後ＩＤ21
            .Add("後ＩＤ２２", DbType.Int64, NullHenkan(hikaeKDt.Rows(11)("ＩＤ１").ToString))         '後ＩＤ22
            .Add("後ＩＤ２３", DbType.Int64, NullHenkan(hikaeKDt.Rows(12)("ＩＤ１").ToString))         '後ＩＤ23
            .Add("後ＩＤ２４", DbType.Int64, NullHenkan(hikaeKDt.Rows(13)("ＩＤ１").ToString))         '後ＩＤ24
            .Add("後ＩＤ２５", DbType.Int64, NullHenkan(hikaeKDt.Rows(14)("ＩＤ１").ToString))         '後ＩＤ25
            .Add("後ＩＤ２６", DbType.Int64, NullHenkan(hikaeKDt.Rows(15)("ＩＤ１").ToString))         '後ＩＤ26
            .Add("後ＩＤ２７", DbType.Int64, NullHenkan(hikaeKDt.Rows(16)("ＩＤ１").ToString))         '後ＩＤ27
            .Add("後ＩＤ２８", DbType.Int64, NullHenkan(hikaeKDt.Rows(17)("ＩＤ１").ToString))         '後ＩＤ28
            .Add("後ＩＤ２９", DbType.Int64, NullHenkan(hikaeKDt.Rows(18)("ＩＤ１").ToString))         '後ＩＤ29
            ' This last slot reads Rows(19), which is why hikaeKDt needs twenty rows. Rows after
            ' the twentieth are never read here, and neither are rows after the tenth in
            ' senpatsuKDt.
            .Add("後ＩＤ３０", DbType.Int64, NullHenkan(hikaeKDt.Rows(19)("ＩＤ１").ToString))         '後ＩＤ30
            ' The 打方 block repeats the ＩＤ block's thirty-slot mapping but reads 打方１ and binds as
            ' String. The row behind 後打方n is therefore the same row behind 後ＩＤn.
            .Add("後打方１", DbType.String, NullHenkan(senpatsuKDt.Rows(0)("打方１").ToString))                 '後打方1
            .Add("後打方２", DbType.String, NullHenkan(senpatsuKDt.Rows(1)("打方１").ToString))                 '後打方2
            .Add("後打方３", DbType.String, NullHenkan(senpatsuKDt.Rows(2)("打方１").ToString))                 '後打方3
            .Add("後打方４", DbType.String, NullHenkan(senpatsuKDt.Rows(3)("打方１").ToString))                 '後打方4
            .Add("後打方５", DbType.String, NullHenkan(senpatsuKDt.Rows(4)("打方１").ToString))                 '後打方5
            .Add("後打方６", DbType.String, NullHenkan(senpatsuKDt.Rows(5)("打方１").ToString))                 '後打方6
            .Add("後打方７", DbType.String, NullHenkan(senpatsuKDt.Rows(6)("打方１").ToString))                 '後打方7
            .Add("後打方８", DbType.String, NullHenkan(senpatsuKDt.Rows(7)("打方１").ToString))                 '後打方8
            .Add("後打方９", DbType.String, NullHenkan(senpatsuKDt.Rows(8)("打方１").ToString))                 '後打方9
            .Add("後打方１０", DbType.String, NullHenkan(senpatsuKDt.Rows(9)("打方１").ToString))                 '後打方10
            ' As with the IDs, slot eleven restarts hikaeKDt at row 0. Every block uses the same
            ' index for a slot, so reordering rows in either table moves all three values of that
            ' slot together.
            .Add("後打方１１", DbType.String, NullHenkan(hikaeKDt.Rows(0)("打方１").ToString))                 '後打方11
            .Add("後打方１２", DbType.String, NullHenkan(hikaeKDt.Rows(1)("打方１").ToString))                 '後打方12
            .Add("後打方１３", DbType.String, NullHenkan(hikaeKDt.Rows(2)("打方１").ToString))                 '後打方13
            .Add("後打方１４", DbType.String, NullHenkan(hikaeKDt.Rows(3)("打方１").ToString))                 '後打方14
            .Add("後打方１５", DbType.String, NullHenkan(hikaeKDt.Rows(4)("打方１").ToString))                 '後打方15
            .Add("後打方１６", DbType.String, NullHenkan(hikaeKDt.Rows(5)("打方１").ToString))                 '後打方16
            .Add("後打方１７", DbType.String, NullHenkan(hikaeKDt.Rows(6)("打方１").ToString))                 '後打方17
            .Add("後打方１８", DbType.String, NullHenkan(hikaeKDt.Rows(7)("打方１").ToString))                 '後打方18
            .Add("後打方１９", DbType.String, NullHenkan(hikaeKDt.Rows(8)("打方１").ToString))                 '後打方19
            .Add("後打方２０", DbType.String, NullHenkan(hikaeKDt.Rows(9)("打方１").ToString))                 '後打方20
            .Add("後打方２１", DbType.String, NullHenkan(hikaeKDt.Rows(10)("打方１").ToString))                 '後打方21
            .Add("後打方２２", DbType.String, NullHenkan(hikaeKDt.Rows(11)("打方１").ToString))                 '後打方22
            .Add("後打方２３", DbType.String, NullHenkan(hikaeKDt.Rows(12)("打方１").ToString))                 '後打方23
            .Add("後打方２４", DbType.String, NullHenkan(hikaeKDt.Rows(13)("打方１").ToString))                 '後打方24
            .Add("後打方２５", DbType.String, NullHenkan(hikaeKDt.Rows(14)("打方１").ToString))                 '後打方25
            .Add("後打方２６", DbType.String, NullHenkan(hikaeKDt.Rows(15)("打方１").ToString))                 '後打方26
            .Add("後打方２７", DbType.String, NullHenkan(hikaeKDt.Rows(16)("打方１").ToString))                 '後打方27
            .Add("後打方２８", DbType.String, NullHenkan(hikaeKDt.Rows(17)("打方１").ToString))                 '後打方28
            .Add("後打方２９", DbType.String, NullHenkan(hikaeKDt.Rows(18)("打方１").ToString))                 '後打方29
            .Add("後打方３０", DbType.String, NullHenkan(hikaeKDt.Rows(19)("打方１").ToString))                 '後打方30
            ' The third block follows the same mapping again, reading the 通算成績番号１ column and
            ' binding it as String. Slot n of all three blocks therefore draws on one source row.
            .Add("後通算成績番号１", DbType.String, NullHenkan(senpatsuKDt.Rows(0)("通算成績番号１").ToString))   '後通算成績番号1
            .Add("後通算成績番号２", DbType.String, NullHenkan(senpatsuKDt.Rows(1)("通算成績番号１").ToString))   '後通算成績番号2
            .Add("後通算成績番号３", DbType.String, NullHenkan(senpatsuKDt.Rows(2)("通算成績番号１").ToString))   '後通算成績番号3
            .Add("後通算成績番号４", DbType.String, NullHenkan(senpatsuKDt.Rows(3)("通算成績番号１").ToString))   '後通算成績番号4
            .Add("後通算成績番号５", DbType.String, NullHenkan(senpatsuKDt.Rows(4)("通算成績番号１").ToString))   '後通算成績番号5
            .Add("後通算成績番号６", DbType.String, NullHenkan(senpatsuKDt.Rows(5)("通算成績番号１").ToString))   '後通算成績番号6
            .Add("後通算成績番号７", DbType.String, NullHenkan(senpatsuKDt.Rows(6)("通算成績番号１").ToString))   '後通算成績番号7
            .Add("後通算成績番号８", DbType.String, NullHenkan(senpatsuKDt.Rows(7)("通算成績番号１").ToString))   '後通算成績番号8
            .Add("後通算成績番号９", DbType.String, NullHenkan(senpatsuKDt.Rows(8)("通算成績番号１").ToString))   '後通算成績番号9
            .Add("後通算成績番号１０", DbType.String, NullHenkan(senpatsuKDt.Rows(9)("通算成績番号１").ToString))   '後通算成績番号10
            .Add("後通算成績番号１１", DbType.String, NullHenkan(hikaeKDt.Rows(0)("通算成績番号１").ToString))   '後通算成績番号11
            .Add("後通算成績番号１２", DbType.String, NullHenkan(hikaeKDt.Rows(1)("通算成績番号１").ToString))   '後通算成績番号12
            .Add("後通算成績番号１３", DbType.String, NullHenkan(hikaeKDt.Rows(2)("通算成績番号１").ToString))   '後通算成績番号13
            .Add("後通算成績番号１４", DbType.String, NullHenkan(hikaeKDt.Rows(3)("通算成績番号１").ToString))   '後通算成績番号14
            .Add("後通算成績番号１５", DbType.String, NullHenkan(hikaeKDt.Rows(4)("通算成績番号１").ToString))   '後通算成績番号15
            .Add("後通算成績番号１６", DbType.String, NullHenkan(hikaeKDt.Rows(5)("通算成績番号１").ToString))   '後通算成績番号16
            .Add("後通算成績番号１７", DbType.String, NullHenkan(hikaeKDt.Rows(6)("通算成績番号１").ToString))   '後通算成績番号17
            .Add("後通算成績番号１８", DbType.String, NullHenkan(hikaeKDt.Rows(7)("通算成績番号１").ToString))   '後通算成績番号18
            .Add("後通算成績番号１９", DbType.String, NullHenkan(hikaeKDt.Rows(8)("通算成績番号１").ToString))   '後通算成績番号19
            .Add("後通算成績番号２０", DbType.String, NullHenkan(hikaeKDt.Rows(9)("通算成績番号１").ToString))   '後通算成績番号20
            .Add("後通算成績番号２１", DbType.String, NullHenkan(hikaeKDt.Rows(10)("通算成績番号１").ToString))   '後通算成績番号21
            .Add("後通算成績番号２２", DbType.String, NullHenkan(hikaeKDt.Rows(11)("通算成績番号１").ToString))   '後通算成績番号22
            .Add("後通算成績番号２３", DbType.String, NullHenkan(hikaeKDt.Rows(12)("通算成績番号１").ToString))   '後通算成績番号23
            .Add("後通算成績番号２４", DbType.String, NullHenkan(hikaeKDt.Rows(13)("通算成績番号１").ToString))   '後通算成績番号24
            .Add("後通算成績番号２５", DbType.String, NullHenkan(hikaeKDt.Rows(14)("通算成績番号１").ToString))   '後通算成績番号25
            .Add("後通算成績番号２６", DbType.String, NullHenkan(hikaeKDt.Rows(15)("通算成績番号１").ToString))   '後通算成績番号26
            .Add("後通算成績番号２７", DbType.String, NullHenkan(hikaeKDt.Rows(16)("通算成績番号１").ToString))   '後通算成績番号27
            .Add("後通算成績番号２８", DbType.String, NullHenkan(hikaeKDt.Rows(17)("通算成績番号１").ToString))   '後通算成績番号28
            .Add("後通算成績番号２９", DbType.String, NullHenkan(hikaeKDt.Rows(18)("通算成績番号１").ToString))   '後通算成績番号29
            .Add("後通算成績番号３０", DbType.String, NullHenkan(hikaeKDt.Rows(19)("通算成績番号１").ToString))   '後通算成績番号30
            '条件
            .Add("試合番号", DbType.Int16, NullHenkan(gameInfoDt.Rows(0)("試合番号").ToString))       '試合番号
            ' Both WHERE values come from row 0 of gameInfoDt only. The source column is 試合日, but
            ' the parameter is named 日付 to match the placeholder in the WHERE text. Renaming
            ' either name means changing this line and that text together.
            .Add("日付", DbType.Date, NullHenkan(gameInfoDt.Rows(0)("試合日").ToString))       '試合日
        End With

        'SQL作成
        Dim cmdTxt As New StringBuilder
        ' The statement is assembled with AppendLine, and each SET item after the first begins
        ' with a comma. A new column can therefore go anywhere after the first item by copying a
        ' comma-led line.
        With cmdTxt
            ' Only the ninety 後 columns are assigned, so any other columns of the matched rows
            ' keep their stored values.
            .AppendLine("UPDATE Ｔ打順表_SUB SET")
            ' The first assignment has no leading comma. If it is removed, the comma on the next
            ' line must also be dropped or the SQL will not parse.
            .AppendLine("    後ＩＤ１           = :後ＩＤ１")
            .AppendLine(",   後ＩＤ２           = :後ＩＤ２")
            .AppendLine(",   後ＩＤ３           = :後ＩＤ３")
            .AppendLine(",   後ＩＤ４           = :後ＩＤ４")
            .AppendLine(",   後ＩＤ５           = :後ＩＤ５")
            .AppendLine(",   後ＩＤ６           = :後ＩＤ６")
            .AppendLine(",   後ＩＤ７           = :後ＩＤ７")
            .AppendLine(",   後ＩＤ８           = :後ＩＤ８")
            .AppendLine(",   後ＩＤ９           = :後ＩＤ９")
            .AppendLine(",   後ＩＤ１０         = :後ＩＤ１０")
            .AppendLine(",   後ＩＤ１１         = :後ＩＤ１１")
            .AppendLine(",   後ＩＤ１２         = :後ＩＤ１２")
            .AppendLine(",   後ＩＤ１３         = :後ＩＤ１３")
            .AppendLine(",   後ＩＤ１４         = :後ＩＤ１４")
            .AppendLine(",   後ＩＤ１５         = :後ＩＤ１５")
            .AppendLine(",   後ＩＤ１６         = :後ＩＤ１６")
            .AppendLine(",   後ＩＤ１７         = :後ＩＤ１７")
            .AppendLine(",   後ＩＤ１８         = :後ＩＤ１８")
            .AppendLine(",   後ＩＤ１９         = :後ＩＤ１９")
            .AppendLine(",   後ＩＤ２０         = :後ＩＤ２０")
            .AppendLine(",   後ＩＤ２１         = :後ＩＤ２１")
            .AppendLine(",   後ＩＤ２２         = :後ＩＤ２２")
            .AppendLine(",   後ＩＤ２３         = :後ＩＤ２３")
            .AppendLine(",   後ＩＤ２４         = :後ＩＤ２４")
            .AppendLine(",   後ＩＤ２５         = :後ＩＤ２５")
            .AppendLine(",   後ＩＤ２６         = :後ＩＤ２６")
            .AppendLine(",   後ＩＤ２７         = :後ＩＤ２７")
            .AppendLine(",   後ＩＤ２８         = :後ＩＤ２８")
            .AppendLine(",   後ＩＤ２９         = :後ＩＤ２９")
            ' The ＩＤ columns end at thirty, matching the thirty ＩＤ parameters added above. Keep
            ' the two counts in step when slots change.
            .AppendLine(",   後ＩＤ３０         = :後ＩＤ３０")
            .AppendLine(",   後打方１           = :後打方１")
            .AppendLine(",   後打方２           = :後打方２")
            .AppendLine(",   後打方３           = :後打方３")
            .AppendLine(",   後打方４           = :後打方４")
            .AppendLine(",   後打方５           = :後打方５")
            .AppendLine(",   後打方６           = :後打方６")
            .AppendLine(",   後打方７           = :後打方７")
            .AppendLine(",   後打方８           = :後打方８")
            .AppendLine(",   後打方９           = :後打方９")
            .AppendLine(",   後打方１０         = :後打方１０")
            .AppendLine(",   後打方１１         = :後打方１１")
            .AppendLine(",   後打方１２         = :後打方１２")
            .AppendLine(",   後打方１３         = :後打方１３")
            .AppendLine(",   後打方１４         = :後打方１４")
            .AppendLine(",   後打方１５         = :後打方１５")
            .AppendLine(",   後打方１６         = :後打方１６")
            .AppendLine(",   後打方１７         = :後打方１７")
            .AppendLine(",   後打方１８         = :後打方１８")
            .AppendLine(",   後打方１９         = :後打方１９")
            .AppendLine(",   後打方２０         = :後打方２０")
            .AppendLine(",   後打方２１         = :後打方２１")
            .AppendLine(",   後打方２２         = :後打方２２")
            .AppendLine(",   後打方２３         = :後打方２３")
            .AppendLine(",   後打方２４         = :後打方２４")
            .AppendLine(",   後打方２５         = :後打方２５")
            .AppendLine(",   後打方２６         = :後打方２６")
            .AppendLine(",   後打方２７         = :後打方２７")
            .AppendLine(",   後打方２８         = :後打方２８")
            .AppendLine(",   後打方２９         = :後打方２９")
            .AppendLine(",   後打方３０         = :後打方３０")
            ' Placeholders use a colon prefix and must spell the parameter names exactly,
            ' full-width digits included, to line up with the list built above.
            .AppendLine(",   後通算成績番号１   = :後通算成績番号１")
            .AppendLine(",   後通算成績番号２   = :後通算成績番号２")
            .AppendLine(",   後通算成績番号３   = :後通算成績番号３")
            .AppendLine(",   後通算成績番号４   = :後通算成績番号４")
            .AppendLine(",   後通算成績番号５   = :後通算成績番号５")
            .AppendLine(",   後通算成績番号６   = :後通算成績番号６")
            .AppendLine(",   後通算成績番号７   = :後通算成績番号７")
            .AppendLine(",   後通算成績番号８   = :後通算成績番号８")
            .AppendLine(",   後通算成績番号９   = :後通算成績番号９")
            .AppendLine(",   後通算成績番号１０ = :後通算成績番号１０")
            .AppendLine(",   後通算成績番号１１ = :後通算成績番号１１")
            .AppendLine(",   後通算成績番号１２ = :後通算成績番号１２")
            .AppendLine(",   後通算成績番号１３ = :後通算成績番号１３")
            .AppendLine(",   後通算成績番号１４ = :後通算成績番号１４")
            .AppendLine(",   後通算成績番号１５ = :後通算成績番号１５")
            .AppendLine(",   後通算成績番号１６ = :後通算成績番号１６")
            .AppendLine(",   後通算成績番号１７ = :後通算成績番号１７")
            .AppendLine(",   後通算成績番号１８ = :後通算成績番号１８")
            .AppendLine(",   後通算成績番号１９ = :後通算成績番号１９")
            .AppendLine(",   後通算成績番号２０ = :後通算成績番号２０")
            .AppendLine(",   後通算成績番号２１ = :後通算成績番号２１")
            .AppendLine(",   後通算成績番号２２ = :後通算成績番号２２")
            .AppendLine(",   後通算成績番号２３ = :後通算成績番号２３")
            .AppendLine(",   後通算成績番号２４ = :後通算成績番号２４")
            .AppendLine(",   後通算成績番号２５ = :後通算成績番号２５")
            .AppendLine(",   後通算成績番号２６ = :後通算成績番号２６")
            .AppendLine(",   後通算成績番号２７ = :後通算成績番号２７")
            .AppendLine(",   後通算成績番号２８ = :後通算成績番号２８")
            .AppendLine(",   後通算成績番号２９ = :後通算成績番号２９")
            ' This item closes the column list before WHERE. A column added after it needs a
            ' comma-led line placed before the WHERE line.
            .AppendLine(",   後通算成績番号３０ = :後通算成績番号３０")
            .AppendLine("WHERE")
            ' Rows are matched on the game number and date pair. Every row sharing both values
            ' receives the same ninety values, and when no row matches, the statement changes
            ' nothing.
            .AppendLine("    試合番号           = :試合番号")
            .AppendLine("AND 日付               = :日付")
        End With

        ' The SQL text and parameter list go to the inherited DoUpdate with
        ' OptimisticLockType.None. Its Integer result is returned unchanged to the caller.
        Return DoUpdate(cmdTxt.ToString, useParams, FxDao.OptimisticLockType.None)

    End Function

End Class
