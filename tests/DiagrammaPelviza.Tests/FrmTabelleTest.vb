''' <summary>
''' Opens the tables window from the main MDI form's menu and checks how four grids of computed
''' tables are filtered. First by the structure-type combo, then by the "all" button, and finally
''' how choosing from the table list fills a fifth grid. CalcolaTabelle runs first so that the
''' DataViews behind the grids have rows to filter. The window is then closed and reopened through
''' the menu, and the MDI form is closed last.
''' </summary>
Public Class FrmTabelleTest

    ''' <summary>
    ''' Reads the rows the grid currently shows through its DataView and returns each CodiceTipo
    ''' once. The cast throws if the grid is bound to anything other than a DataView.
    ''' </summary>
    Private Shared Function Codici(Griglia As DataGridView) As String()
        Return CType(Griglia.DataSource, DataView).Cast(Of DataRowView).Select(Function(r) r("CodiceTipo").ToString).Distinct.ToArray
    End Function

    <Fact>
    Public Sub FiltroTuttiEListaTabelle()
        CalcolaTabelle()
        Dim Finestre = Global.Diagramma_Pelviza.My.MyProject.Forms
        Finestre.MdiInizio.Show()
        Finestre.MdiInizio.MnuTabelle.PerformClick()
        Dim Griglie = {Finestre.FrmTabelle.GrdCoefficientiDelta, Finestre.FrmTabelle.GrdCoef_A, Finestre.FrmTabelle.GrdPuntiDiagramma, Finestre.FrmTabelle.GrdPuntiTrasportoTermico}

        Finestre.FrmTabelle.CmbTipoStruttura.Focus()
        Finestre.FrmTabelle.CmbTipoStruttura.SelectedValue = "SF"
        For Each Griglia As DataGridView In Griglie
            Assert.Equal(New String() {"SF"}, Codici(Griglia))
        Next

        Finestre.FrmTabelle.CdTutti.PerformClick()
        For Each Griglia As DataGridView In Griglie
            ' The view counting as many rows as its table means no row filter hides any row.
            Assert.Equal(CType(Griglia.DataSource, DataView).Table.Rows.Count, CType(Griglia.DataSource, DataView).Count)
            ' With the filter removed, each grid shows rows of exactly three distinct structure
            ' types.
            Assert.Equal(3, Codici(Griglia).Length)
        Next

        ' A click on the list before any table is chosen shows none.
        GetType(ListBox).GetMethod("OnClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(Finestre.FrmTabelle.LstTabelleDsCalcoli, {EventArgs.Empty})
        Assert.Null(Finestre.FrmTabelle.GrdTabelle.DataSource)
        Finestre.FrmTabelle.LstTabelleDsCalcoli.SelectedItem = "Coef_A"
        Assert.Same(DsCalcoli.Coef_A, Finestre.FrmTabelle.GrdTabelle.DataSource)

        Finestre.FrmTabelle.CmdChiudi.PerformClick()
        ' After CmdChiudi, the menu must bring the window back visible.
        Finestre.MdiInizio.MnuTabelle.PerformClick()
        Assert.True(Finestre.FrmTabelle.Visible)
        Finestre.MdiInizio.Close()
    End Sub

End Class
