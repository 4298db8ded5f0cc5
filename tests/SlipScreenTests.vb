Imports solnetor

''' <summary>
''' The estimate and sales screens as a user sees them: the detail font chosen from the menu, the
''' column order saved in 表項目カスタマイズ, and the save question when a slip is closed.
''' </summary>
Public Class SlipScreenTests
    Implements IClassFixture(Of TestDb)

    Private ReadOnly db As TestDb

    Public Sub New(ByVal fixture As TestDb)
        db = fixture
    End Sub

    Private Shared Function cellFont(ByVal grd As DataGridView) As Drawing.Font
        Return grd.Rows(0).Cells(grd.Name & "_ProductName").InheritedStyle.Font
    End Function

    ''' <summary>見積作成 → 明細のフォント: both grids draw their cells in the chosen font, also when reopened.</summary>
    <Fact>
    Public Sub ChosenDetailFontIsTheFontTheGridsDraw()
        db.CreateDatabase("SlipFont").Dispose()
        db.UseForProgram("SlipFont")
        Using frm As New FrmEstimateReg
            frm.Show()
            Assert.Equal({"Font"}, JobDialogs.Answer(Sub() frm.tsmFont.PerformClick()))
            Assert.Equal(solnetor.My.MySettings.Default.EstimateGridFont, cellFont(frm.grdEstimate))
            Assert.Equal(solnetor.My.MySettings.Default.EstimateGridFont, cellFont(frm.grdCost))
        End Using
        Using frm As New FrmEstimateReg
            frm.Show()
            Assert.Equal(solnetor.My.MySettings.Default.EstimateGridFont, cellFont(frm.grdEstimate))
            Assert.Equal(solnetor.My.MySettings.Default.EstimateGridFont, cellFont(frm.grdCost))
        End Using
    End Sub

    ''' <summary>売上入力 → 表項目カスタマイズ: 単位 moved above 数量 is shown there, also when reopened.</summary>
    <Fact>
    Public Sub SavedColumnOrderIsTheOrderShown()
        db.CreateDatabase("SlipColumns").Dispose()
        db.UseForProgram("SlipColumns")
        Dim shown = Function(grd As DataGridView) grd.Columns.Cast(Of DataGridViewColumn)().Where(Function(c) c.Visible).OrderBy(Function(c) c.DisplayIndex).Select(Function(c) c.Name).ToArray()
        Dim expected = {"grdSales_ProductCD", "grdSales_ProductGuide", "grdSales_ProductName", "grdSales_Type", "grdSales_ProductCategoryCD", "grdSales_MakerCD", "grdSales_Unit", "grdSales_Suu"}

        Using owner As New FrmSalesReg
            owner.Show()
            Using f As New FrmGridColumnCustomize(owner, owner.grdSales, "売上")
                f.Show()
                Dim g = f.grdColumnCustomize
                g.CurrentCell = g(g.Columns("grdColumnCustomize_ColumnName").Index, g.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells("grdColumnCustomize_ColumnObjectName").Value) = "grdSales_Unit").Index)
                f.btnUp.PerformClick()
                Assert.Equal({"登録", "登録終了"}, Dialogs.CloseDialogsDuring(Sub() f.btnRegist.PerformClick()))
            End Using
            Assert.Equal(expected, shown(owner.grdSales).Take(expected.Length).ToArray())
        End Using
        Using reopened As New FrmSalesReg
            reopened.Show()
            Assert.Equal(expected, shown(reopened.grdSales).Take(expected.Length).ToArray())
        End Using
    End Sub

End Class
