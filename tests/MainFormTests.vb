<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test drives a fresh main form through its own controls and reads the results page back as
''' HTML text, so tests share the forms' default instances and must run one at a time.
''' </summary>
Public Class MainFormTests

    ''' <summary>
    ''' Opens a new main form the way the program does: the default instance, shown.
    ''' </summary>
    Private Function Start() As ZalneVan.Frm_Main
        ' Clearing the default instance makes the next read build a new form rather than reuse the
        ' one an earlier test left with its search and page state.
        ZalneVan.My.Forms.Frm_Main = Nothing
        Dim F As ZalneVan.Frm_Main = ZalneVan.My.Forms.Frm_Main
        F.Show()
        ' Lets the messages queued by showing the form be handled before the test inspects it.
        Application.DoEvents()
        Return F
    End Function

    ''' <summary>
    ''' Raises a control's protected On... event method, as a click or a key press would.
    ''' </summary>
    Private Sub Raise(ByVal C As Control, ByVal Name As String, ByVal E As EventArgs)
        ' GetMethod on Control finds the protected On... method declared there, and Invoke
        ' dispatches it virtually, so the target's overrides and event handlers run. Name must
        ' match a protected instance method taking one EventArgs argument, or GetMethod returns
        ' Nothing and Invoke fails.
        GetType(Control).GetMethod(Name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(C, New Object() {E})
    End Sub

    ''' <summary>
    ''' Clicking the menu item runs the same handler a user's choice would, after the field and the
    ''' text are set.
    ''' </summary>
    Private Sub Search(ByVal F As ZalneVan.Frm_Main, ByVal By As String, ByVal Text As String)
        F.CB_SearchBy.SelectedItem = By
        F.Txt_Search.Text = Text
        F.MI_Search.PerformClick()
    End Sub

    Private Function Page() As String
        ' The results page is read from a text box on the options form's default instance, not
        ' from the main form.
        Return ZalneVan.My.Forms.Frm_Options.Txt_HTML.Text
    End Function

    Private Function Count(ByVal Text As String, ByVal Part As String) As Integer
        ' Removing every non-overlapping copy of Part shortens the text by the count times Part's
        ' length. For example, five copies of the 12-character "<b>IATA:</b>" remove 60
        ' characters, and 60 \ 12 = 5. Part must not be empty, because integer division by zero
        ' throws.
        Return (Text.Length - Text.Replace(Part, "").Length) \ Part.Length
    End Function

    ''' <summary>
    ''' Counts this process's open files that are the program's database.
    ''' </summary>
    Private Function OpenDatabaseFiles() As Integer
        ' On Linux each entry under /proc/self/fd is a symbolic link to what the descriptor holds,
        ' so this counts descriptors whose target path ends with the database file name.
        Return IO.Directory.GetFiles("/proc/self/fd").Count(Function(P) New Mono.Unix.UnixSymbolicLinkInfo(P).ContentsPath.EndsWith("ZalneVan.sdf"))
    End Function

    ''' <summary>
    ''' The placeholder images are plain fills: active and inactive ones differ in colour.
    ''' </summary>
    Private Sub AssertImage(ByVal Expected As Drawing.Bitmap, ByVal P As PictureBox)
        ' A single pixel compares the pictures by colour rather than by object identity.
        Assert.Equal(Expected.GetPixel(0, 0), CType(P.Image, Drawing.Bitmap).GetPixel(0, 0))
    End Sub

    <Fact>
    Public Sub MainFormLoadsWithWelcomePage()
        Dim F As ZalneVan.Frm_Main = Start()

        Assert.Equal("IATA", F.CB_SearchBy.SelectedItem)
        Assert.Equal(3, F.Txt_Search.MaxLength)
        Assert.Equal("0", F.Lb_CurrentPage.Text)
        ' Before any search the label has no trailing full stop, which a search result adds.
        Assert.Equal("0 Airports", F.Lb_TotalRes.Text)
        Assert.Equal(ZalneVan.My.Resources.Welcome, Page())
    End Sub

    <Fact>
    Public Sub SearchFromMenuShowsFirstPageOfFive()
        Dim F As ZalneVan.Frm_Main = Start()
        ' The baseline is taken after the form is up, so only handles left behind by the search
        ' change the count.
        Dim Open As Integer = OpenDatabaseFiles()
        Search(F, "Country", "United States")

        Assert.Equal("8 Airports.", F.Lb_TotalRes.Text)
        Assert.Equal("1", F.Lb_CurrentPage.Text)
        ' At five results a page, 8 matches make 2 pages: 5 on the first and 3 on the second.
        Assert.Equal("2", F.Lb_TotalPages.Text)
        Assert.Equal(5, Count(Page(), "<b>IATA:</b>"))
        Assert.Contains("ATL", Page())
        Assert.Contains("SFO", Page())
        ' SEA must not appear on the first page.
        Assert.DoesNotContain("SEA", Page())
        Assert.DoesNotContain("ID:", Page())
        Assert.DoesNotContain("#", Page().Replace("#9AB9F8", ""))
        ' ORD has no URL.
        Assert.Contains("<b>Web:</b> N/A", Page())
        AssertImage(ZalneVan.My.Resources.next_blue, F.PB_Next)
        AssertImage(ZalneVan.My.Resources.prev_inactive_blue, F.PB_Prev)
        ' The count and the page queries close their connections.
        Assert.Equal(Open, OpenDatabaseFiles())

        ' The search-by box only chooses a field: text put into it leaves the field as it was.
        F.CB_SearchBy.Text = "a"
        Assert.Equal("Country", F.CB_SearchBy.Text)
        ' The search runs again on the unchanged field and finds the same 8.
        F.MI_Search.PerformClick()
        Assert.Equal("8 Airports.", F.Lb_TotalRes.Text)
    End Sub

    <Fact>
    Public Sub EnterInTheBoxSearchesWithWildcard()
        Dim F As ZalneVan.Frm_Main = Start()
        F.CB_SearchBy.SelectedItem = "City"
        F.Txt_Search.Text = "*on*"
        F.Txt_Search.Focus()
        ' The key is raised on the form, not on the text box, so the form's own KeyDown handling
        ' starts the search.
        Raise(F, "OnKeyDown", New KeyEventArgs(Keys.Enter))

        ' London twice, Toronto and Boston.
        Assert.Equal("4 Airports.", F.Lb_TotalRes.Text)
        ' Each * is rewritten in the box as the SQL LIKE wildcard %.
        Assert.Equal("%on%", F.Txt_Search.Text)
        Assert.Equal(4, Count(Page(), "<b>IATA:</b>"))
    End Sub

    <Fact>
    Public Sub PagesStepWithPicturesAndArrowKeys()
        Dim F As ZalneVan.Frm_Main = Start()
        F.CB_SearchBy.SelectedItem = "Country"
        F.Txt_Search.Text = "United*"
        Raise(F.PB_Search, "OnClick", EventArgs.Empty)
        Assert.Equal("12 Airports.", F.Lb_TotalRes.Text)
        ' 12 matches at five a page give 3 pages: 5, 5 and 2.
        Assert.Equal("3", F.Lb_TotalPages.Text)

        Raise(F.PB_Next, "OnClick", EventArgs.Empty)
        Assert.Equal("2", F.Lb_CurrentPage.Text)
        Assert.Equal(5, Count(Page(), "<b>IATA:</b>"))
        Assert.Contains("SEA", Page())
        Assert.Contains("LGW", Page())
        Assert.DoesNotContain("SFO", Page())
        AssertImage(ZalneVan.My.Resources.prev_blue, F.PB_Prev)
        AssertImage(ZalneVan.My.Resources.next_blue, F.PB_Next)

        Raise(F, "OnKeyDown", New KeyEventArgs(Keys.Right))
        Assert.Equal("3", F.Lb_CurrentPage.Text)
        ' The last page holds the remainder: 12 − 2 × 5 = 2.
        Assert.Equal(2, Count(Page(), "<b>IATA:</b>"))
        AssertImage(ZalneVan.My.Resources.next_inactive_blue, F.PB_Next)

        ' Past the last page the key does nothing.
        Raise(F, "OnKeyDown", New KeyEventArgs(Keys.Right))
        Assert.Equal("3", F.Lb_CurrentPage.Text)

        ' The Left key and the previous picture each step back one page, from 3 through 2 to 1.
        Raise(F, "OnKeyDown", New KeyEventArgs(Keys.Left))
        Raise(F.PB_Prev, "OnClick", EventArgs.Empty)
        Assert.Equal("1", F.Lb_CurrentPage.Text)
        Assert.Contains("ATL", Page())
        AssertImage(ZalneVan.My.Resources.prev_inactive_blue, F.PB_Prev)
        AssertImage(ZalneVan.My.Resources.next_blue, F.PB_Next)

        ' Before the first page the key and the inactive picture do nothing.
        Raise(F, "OnKeyDown", New KeyEventArgs(Keys.Left))
        Raise(F.PB_Prev, "OnClick", EventArgs.Empty)
        Assert.Equal("1", F.Lb_CurrentPage.Text)
        Assert.Contains("ATL", Page())
    End Sub

    <Fact>
    Public Sub NoMatchResetsToWelcomePage()
        Dim F As ZalneVan.Frm_Main = Start()
        Search(F, "Country", "Germany")
        ' The search with no match must reset the counters and the page, whatever the first search
        ' left.
        Search(F, "IATA", "ZZZ")

        Assert.Equal("0 Airports.", F.Lb_TotalRes.Text)
        Assert.Equal("0", F.Lb_CurrentPage.Text)
        Assert.Equal("0", F.Lb_TotalPages.Text)
        Assert.Equal(ZalneVan.My.Resources.Welcome, Page())
    End Sub

    <Fact>
    Public Sub InputIsCleanedAndEmptyInputCancels()
        Dim F As ZalneVan.Frm_Main = Start()
        ' The spaces and the ' ; . characters are stripped before the search runs.
        Search(F, "Region", " Cali'for;nia. ")
        Assert.Equal("California", F.Txt_Search.Text)
        Assert.Equal("2 Airports.", F.Lb_TotalRes.Text)

        ' Every character here is stripped, so the box ends up empty and no search runs, leaving
        ' the earlier results and page as they were.
        Search(F, "Airport", "/*--[]_\+*/")
        Assert.Equal("", F.Txt_Search.Text)
        Assert.Equal("2 Airports.", F.Lb_TotalRes.Text)
        Assert.Equal("1", F.Lb_CurrentPage.Text)
    End Sub

    <Fact>
    Public Sub SearchByChoiceSetsTheLengthLimit()
        Dim F As ZalneVan.Frm_Main = Start()
        F.CB_SearchBy.SelectedItem = "ICAO"
        Assert.Equal(4, F.Txt_Search.MaxLength)
        F.CB_SearchBy.SelectedItem = "City"
        Assert.Equal(100, F.Txt_Search.MaxLength)
        F.CB_SearchBy.SelectedItem = "IATA"
        Assert.Equal(3, F.Txt_Search.MaxLength)
    End Sub

    <Fact>
    Public Sub AboutShowsRecordCountAndCloses()
        Dim F As ZalneVan.Frm_Main = Start()
        Dim Records As String = Nothing
        Dim StillOpen As Boolean = True
        ' The test relies on the about form being modal: PerformClick blocks until the form
        ' closes, and meanwhile the timer ticks from the dialog's message loop, reads the label
        ' and closes the form.
        Dim T As New Timer With {.Interval = 200}
        AddHandler T.Tick, Sub()
                               ' Stopping the timer first keeps a later tick from running the
                               ' handler again.
                               T.Stop()
                               Records = ZalneVan.My.Forms.Frm_About.LB_Records.Text
                               ZalneVan.My.Forms.Frm_About.MI_Close.PerformClick()
                               StillOpen = ZalneVan.My.Forms.Frm_About.Visible
                           End Sub
        T.Start()
        F.MI_About.PerformClick()

        Assert.Equal("21 Records", Records)
        Assert.False(StillOpen)
    End Sub

    <Fact>
    Public Sub PastePutsClipboardTextInTheBox()
        Dim F As ZalneVan.Frm_Main = Start()
        Clipboard.SetText("JFK")
        ' Clicking the paste picture copies the clipboard text into the search box.
        Raise(F.PB_Paste, "OnClick", EventArgs.Empty)

        Assert.Equal("JFK", F.Txt_Search.Text)
    End Sub

    <Fact>
    Public Sub ExitClosesTheMainForm()
        Dim F As ZalneVan.Frm_Main = Start()
        F.MI_Exit.PerformClick()
        ' Lets the close be processed before the form's disposal is checked.
        Application.DoEvents()

        Assert.True(F.IsDisposed)
    End Sub
End Class
