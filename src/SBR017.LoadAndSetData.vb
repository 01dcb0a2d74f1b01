Partial Public Class SBR017
    Inherits NCCommonLib.AbsInputForm

    ''' <summary>
    ''' The menu Click handlers bind to these fields through Handles clauses, so each must stay
    ''' declared WithEvents for its handler to receive clicks.
    ''' </summary>
    Friend WithEvents lbl05 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents lbl06 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents lbl07 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents btnPrint As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents ToolStripMenuItem11 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem19 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem28 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem29 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem30 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem31 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem32 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem33 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem34 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem35 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem36 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem37 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem38 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem39 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem40 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem41 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem42 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem43 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem44 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem45 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem46 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem47 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem48 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem49 As System.Windows.Forms.ToolStripMenuItem

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'トランザクション
    Private Transaction As New FxTransaction

#Region "項目ID・項目名"
    ' 手入力の記録項目 (Ｔ記録今回/Ｔ記録新 の 項目ID と 項目)
    Private ReadOnly _PerfectGameid As Integer = 200
    ''' <summary>
    ''' Each ID and name pair is passed together to AddRow by one menu handler. IDs 200, 201 and 204
    ''' add rows to the pitching grid spd02, and the 300-range IDs add rows to the batting grid
    ''' spd03.
    ''' </summary>
    Private ReadOnly _PerfectGameNM As String = "完全試合"
    Private ReadOnly _NohitNorunid As Integer = 201
    Private ReadOnly _NohitNorunNM As String = "無安打無得点試合"
    Private ReadOnly _MostConsecutiveStrikingOutId As Integer = 204
    Private ReadOnly _MostConsecutiveStrikingOutNm As String = "最多連続奪三振"
    Private ReadOnly _MostInningRBIId As Integer = 304
    Private ReadOnly _MostInningRBINm As String = "最多打点数(1イニング)"
    Private ReadOnly _MostHomeRunId As Integer = 310
    Private ReadOnly _MostHomeRunNm As String = "最多本塁打(1イニング)"
    Private ReadOnly _GrandSlamHomerId As Integer = 314
    Private ReadOnly _GrandSlamHomerNm As String = "満塁本塁打"
    Private ReadOnly _MostThreeBaseHitId As Integer = 317
    Private ReadOnly _MostThreeBaseHitNm As String = "最多三塁打(1イニング)"
    Private ReadOnly _MostTwoBaseHitId As Integer = 320
    Private ReadOnly _MostTwoBaseHitNm As String = "最多二塁打(1イニング)"
    Private ReadOnly _MostHitId As Integer = 323
    Private ReadOnly _MostHitNm As String = "最多安打数(1イニング)"
    Private ReadOnly _MostConsecutiveHitByPlayerId As Integer = 324
    Private ReadOnly _MostConsecutiveHitByPlayerNm As String = "連続安打数(個人)"
    Private ReadOnly _MostConsecutiveHitByTeamId As Integer = 325
    Private ReadOnly _MostConsecutiveHitByTeamNm As String = "連続安打数(チーム)"
    Private ReadOnly _CycleHitId As Integer = 326
    Private ReadOnly _CycleHitNm As String = "サイクルヒット"
    Private ReadOnly _MostStealId As Integer = 329
    Private ReadOnly _MostStealNm As String = "最多盗塁数(1イニング)"
#End Region

    ''' <summary>
    ''' InitializeComponent creates the grids, buttons and menu items, so it must run before OnLoad
    ''' or any handler touches them.
    ''' </summary>
    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The base Dispose sits in Finally, so it still runs if disposing the component
            ' container throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    Protected Overrides Sub OnLoad(ByVal e As System.EventArgs)
        ' The base OnLoad runs first. After it, the title is set and the grids are filled before
        ' the form is first shown.
        MyBase.OnLoad(e)

        Me.Text = "今回の記録編集"

        Me.SetData()
    End Sub

#Region "Data Setting"

    ''' <summary>
    ''' Shows the 年度 and loads the three grids from Ｔ記録今回 (spd01 区分 1, spd02 区分 2, spd03 区分 3) and sets
    ''' CrudMode: Newt while nothing is stored, Update once records exist.
    ''' </summary>
    Private Sub SetData()

        ' Redrawing is switched off while the three imports run and switched back on at the end of
        ' this method. This avoids a repaint for each imported row.
        Me.spd01.AutoRedraw = False
        Me.spd02.AutoRedraw = False
        Me.spd03.AutoRedraw = False

        Dim dtHeader, dt01, dt02, dt03, dtGame As DataTable

        ' All five queries run on one service instance, which the Using block disposes before any
        ' grid is touched.
        Using biz As New SBR017Service
            dtGame = biz.GetGameInfo()
            dtHeader = biz.GetNewRecord()
            dt01 = biz.GetNewRecord(1)
            dt02 = biz.GetNewRecord(2)
            dt03 = biz.GetNewRecord(3)
        End Using

        ' 年度: the year of the first game (empty while no game is entered).
        Me.txt01.Value = If(dtGame.Rows.Count = 0 OrElse IsDBNull(dtGame.Rows(0)("試合日")), "", CDate(dtGame.Rows(0)("試合日")).Year.ToString())

        ' The mode is reset to Newt on every load, including the reload after a save. It changes
        ' to Update only when the header query returns at least one row. btnAdd refuses a save
        ' with no rows only while the mode is Newt.
        Me.CrudMode = FxForm.CrudModeArgs.Newt

        '今回の記録データがあれば、
        If Not dtHeader Is Nothing AndAlso dtHeader.Rows.Count > 0 Then

            Me.CrudMode = FxForm.CrudModeArgs.Update

            ' The game grid uses the "NewRecordGame" mapping and the other two use "NewRecord".
            ' btnAdd exports through the same names, so a rename must be made in both places.
            If Not dt01 Is Nothing Then Me.spd01.MappingProvider("NewRecordGame").Import(dt01)
            If Not dt02 Is Nothing Then Me.spd02.MappingProvider("NewRecord").Import(dt02)
            If Not dt03 Is Nothing Then Me.spd03.MappingProvider("NewRecord").Import(dt03)

        End If

        Me.spd01.AutoRedraw = True
        Me.spd02.AutoRedraw = True
        Me.spd03.AutoRedraw = True

    End Sub

#End Region

    ''' <summary>
    ''' Removes the selected row from the game grid and then moves the selection to the row at the
    ''' same index. For example, if record 2 is selected, Select is called with row 3 and column 1,
    ''' matching the plus-one offset Verifing passes to SetError.
    ''' </summary>
    Private Sub btn01_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn01.Click

        ' The index is read before the removal, because the removal re-imports the grid.
        Dim intSelectedIndex As Integer = Me.spd01.SelectedRecordIndex

        Me.RowRemoveButton_Click(Me.spd01)

        ' SelectedRecordIndex is -1 when no record was selected. In that case nothing is
        ' reselected after the removal.
        If intSelectedIndex <> -1 Then
            Me.spd01.Select(intSelectedIndex + 1, 1)
        End If

    End Sub

    ''' <summary>
    ''' Does the same as btn01 for the pitching grid, but it passes the "NewRecord" mapping name to
    ''' RowRemoveButton_Click.
    ''' </summary>
    Private Sub btn02_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn02.Click

        Dim intSelectedIndex As Integer = Me.spd02.SelectedRecordIndex

        Me.RowRemoveButton_Click(Me.spd02, "NewRecord")

        If intSelectedIndex <> -1 Then
            Me.spd02.Select(intSelectedIndex + 1, 1)
        End If

    End Sub

    ''' <summary>
    ''' Does the same for the batting grid, with the "NewRecord" mapping. The index is captured
    ''' before the removal and shifted by one for Select.
    ''' </summary>
    Private Sub btn03_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn03.Click

        Dim intSelectedIndex As Integer = Me.spd03.SelectedRecordIndex

        Me.RowRemoveButton_Click(Me.spd03, "NewRecord")

        If intSelectedIndex <> -1 Then
            Me.spd03.Select(intSelectedIndex + 1, 1)
        End If

    End Sub

End Class
