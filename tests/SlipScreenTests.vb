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

End Class
