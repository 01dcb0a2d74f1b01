Imports System.Windows.Forms
Imports NC.Fx.Utilities.Message
Imports NC.Fx.Windows.Forms
Public Class DtScratch
    <Fact>
    Public Sub Probe()
        Using db As New TestDatabase()
            FxMessage.ShownMessages.Clear()
            FxMessage.TestAnswer = Function(m) DialogResult.OK
            db.Execute("INSERT INTO 大会名(大会名, タイブレーク) VALUES ('春季大会', 8)")
            db.Execute("INSERT INTO チーム(チーム番号, チーム名) VALUES (1, 'Ａチーム')")
            db.Execute("INSERT INTO チーム(チーム番号, チーム名) VALUES (2, 'Ｂチーム')")
            db.Execute("INSERT INTO 試合情報(試合番号, 試合日, 先攻チーム番号, 後攻チーム番号) VALUES (4, '2024-05-01 00:00:00', 1, 2)")
            db.Execute("INSERT INTO 速報(試合番号, 試合日, チーム番号, 先攻後攻, 区分, 選手名称) VALUES (4, '2024-05-01 00:00:00', 1, 0, '0', '山田')")
            Using svc As New SoftBallScore.SBE006Service()
                Try
                    Dim gi As DataTable = DirectCast(TestDatabase.CallFriend(svc, "GetGameInfo", 4), DataTable)
                    Console.WriteLine("GI rows " & gi.Rows.Count)
                    For Each c As DataColumn In gi.Columns
                        Console.WriteLine("COL " & c.ColumnName & " " & c.DataType.Name & " = " & Convert.ToString(gi.Rows(0)(c)))
                    Next
                Catch ex As Exception
                    Console.WriteLine("EX " & ex.ToString())
                End Try
            End Using
            Dim form As New SoftBallScore.SBE006()
            form.Show()
            DirectCast(form.Controls.Find("txt01", True)(0), FxTextBox).Value = "4"
            Try
                Dim ok = form.Bodys(0).Verify()
                Console.WriteLine("VERIFY " & ok)
                If ok Then form.Bodys.MoveNext()
            Catch ex As Exception
                Console.WriteLine("EX " & ex.ToString())
            End Try
            Dim spd02 = DirectCast(form.Controls.Find("spd02", True)(0), NC.Fx.Windows.Forms.FxSpread.FxSpread)
            Dim grid As DataGridView = spd02.Controls.OfType(Of DataGridView)().First()
            For r As Integer = 0 To grid.Rows.Count - 1
                Dim c = grid.Rows(r).Cells(1)
                Console.WriteLine("GRID " & r & " " & c.GetType().Name & " [" & Convert.ToString(c.Value) & "] " & If(c.Value Is Nothing, "null", c.Value.GetType().Name))
            Next
            Dim ex2 As DataTable = spd02.MappingProvider("Score").ExportDataTable
            For Each c As DataColumn In ex2.Columns
                Console.WriteLine("EXP " & c.ColumnName & " " & c.DataType.Name & " = " & If(ex2.Rows.Count > 0, Convert.ToString(ex2.Rows(0)(c)), "-"))
            Next
            grid.Rows(2).Cells(1).Value = CShort(1)
            Console.WriteLine("SET16 [" & Convert.ToString(grid.Rows(2).Cells(1).Value) & "]")
            grid.Rows(2).Cells(1).Value = 1
            Console.WriteLine("SET32 [" & Convert.ToString(grid.Rows(2).Cells(1).Value) & "]")
            Dim cbc = DirectCast(grid.Rows(2).Cells(1), DataGridViewComboBoxCell)
            Dim ds = TryCast(cbc.DataSource, DataTable)
            Console.WriteLine("DS " & If(ds Is Nothing, "none", ds.Columns("チーム番号").DataType.Name & " rows " & ds.Rows.Count) & " vm=" & cbc.ValueMember)
            Console.WriteLine("CRUD " & form.CrudMode.ToString())
            Console.WriteLine("CELL [" & Convert.ToString(spd02.Cells(2, 1).Value) & "] " & String.Join(" | ", FxMessage.ShownMessages.Select(Function(m) m.ToString())))
            form.Close()
        End Using
    End Sub
End Class
