<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class MainFormTests

    ''' <summary>
    ''' Opens a new main form the way the program does: the default instance, shown.
    ''' </summary>
    Private Function Start() As ZalneVan.Frm_Main
        ZalneVan.My.Forms.Frm_Main = Nothing
        Dim F As ZalneVan.Frm_Main = ZalneVan.My.Forms.Frm_Main
        F.Show()
        Application.DoEvents()
        Return F
    End Function

    <Fact>
    Public Sub MainFormLoadsWithWelcomePage()
        Dim F As ZalneVan.Frm_Main = Start()

        Assert.Equal("IATA", F.CB_SearchBy.SelectedItem)
        Assert.Equal(3, F.Txt_Search.MaxLength)
        Assert.Equal("0", F.Lb_CurrentPage.Text)
        Assert.Equal("0 Airports", F.Lb_TotalRes.Text)
        Assert.Equal(ZalneVan.My.Resources.Welcome, ZalneVan.My.Forms.Frm_Options.TextBox1.Text)
    End Sub
End Class
