' Searches a SQL Server Compact table named Main and shows the matches as paged HTML in a
' WebBrowser control. A search first counts the matching rows to set the page labels and Page,
' then GetPageRes fetches and renders the current page. The arrow buttons and the Left/Right keys
' change Page and call GetPageRes again. Each row is rendered by filling an HTML template
' resource, and FixPath puts the application directory into every page before it is displayed.
' CheckInput rewrites the search box text before each query, so both queries use the cleaned text.
Imports System.Reflection
Imports System.IO

Public Class Frm_Main

    ''' <summary>
    ''' Number of result rows shown per page; both the page count and the TOP clause depend on it.
    ''' </summary>
    Dim ResPerPage As Integer = 5
    ''' <summary>
    ''' Current 1-based page; set to 1 after a search with matches and to 0 when none match, which
    ''' makes both arrow handlers exit early.
    ''' </summary>
    Dim Page As Integer


    Private Sub Frm_Main_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.WB.DocumentText = FixPath(My.Resources.Welcome)

        ' Lets pending messages run after the welcome page is assigned, before the rest of setup.
        Application.DoEvents()
        Application.DoEvents()

        Me.CB_SearchBy.SelectedIndex = 0

        ' Both arrows start inactive because no search has been run yet.
        Me.PB_Next.Image = My.Resources.next_inactive_blue
        Me.PB_Prev.Image = My.Resources.prev_inactive_blue

    End Sub

    Sub GetPageRes()
        If CheckInput() = False Then
            Exit Sub
        End If

        Dim DA As New DSTableAdapters.MainTableAdapter

        ' TOP fetches every row up to the end of the current page, and the loop below skips the
        ' rows of earlier pages, so later pages read more rows.
        Dim C As New SqlServerCe.SqlCeCommand("SELECT TOP(" & ResPerPage * Page & ") * FROM [Main] where [" & Me.CB_SearchBy.SelectedItem & "] LIKE @Search", DA.Connection)
        C.Parameters.AddWithValue("@Search", Me.Txt_Search.Text.Replace("*", "%"))
        DA.Connection.Open()

        Dim R As SqlServerCe.SqlCeDataReader = C.ExecuteReader
        Dim M As String = "<body style=""margin: 0px"">"
        Dim X As Integer = 1

        While R.Read
            ' Example: Page 3 with 5 per page fetches 15 rows and renders rows 11 to 15, the first
            ' where X exceeds 10.
            If X > ResPerPage * (Page - 1) Then M &= GenerateResult(R)
            X += 1
        End While
        R.Close()
        DA.Connection.Close()


        ' Stays hidden until DocumentCompleted fires, so the old page is not shown while the new
        ' one loads.
        Me.WB.Visible = False
        Me.WB.DocumentText = FixPath(M) & "</body>"




    End Sub

    Private Sub WB_DocumentCompleted(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles WB.DocumentCompleted
        Me.WB.Visible = True
    End Sub


    Public Function CheckInput() As Boolean
        Dim V As String = Me.Txt_Search.Text.Trim

        ' Strips each listed sequence and turns * into %; the cleaned text is written back to the
        ' box, so callers that read it afterwards get the cleaned version.
        V = V.Replace("/*", "").Replace("*/", "").Replace("*", "%").Replace("'", "").Replace("/", "").Replace("\", "").Replace("+", "").Replace(".", "").Replace(";", "").Replace("--", "").Replace("xp_", "").Replace("[", "").Replace("]", "").Replace("_", "").Trim

        ' Input that is empty after cleaning stops the search.
        If V = "" Then
            Me.Txt_Search.Text = V
            Return False
        End If

        Me.Txt_Search.Text = V
        Return True
    End Function

    Public Function GenerateResult(ByVal R As System.Data.SqlServerCe.SqlCeDataReader) As String

        Dim Str As String = My.Resources.HTMLTemplate

        ' Columns are read by position 0 to 7, so the table's column order must match these
        ' placeholders; NL shows N/A for blank values.
        Str = Str.Replace("#ID#", R(0)).Replace("#IATA#", NL(R(1))).Replace("#ICAO#", NL(R(2))).Replace("#Country#", NL(R(3))).Replace("#Airport#", NL(R(4))).Replace("#City#", NL(R(5))).Replace("#Region#", NL(R(6))).Replace("#URL#", NL(R(7)))


        If MI_ShowID.Checked = True Then
            Str = Str.Replace("#ShowID1#", "").Replace("#ShowID2#", "")
        Else
            ' Cuts everything from the start of #ShowID1# to the end of #ShowID2#; the template
            ' must contain both markers, with #ShowID1# first, or Substring fails.
            Str = Str.Replace(Str.Substring(Str.IndexOf("#ShowID1#"), Str.IndexOf("#ShowID2#") + "#ShowID2#".Length - Str.IndexOf("#ShowID1#")), "")
        End If

        Return Str
    End Function

    Public Function NL(ByVal V As String) As String
        ' Whitespace-only values count as blank.
        If V.Trim = "" Then Return "N/A" Else Return V
    End Function

    Private Sub MI_About_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MI_About.Click
        Cursor.Current = Cursors.WaitCursor
        Frm_About.ShowDialog()
        Cursor.Current = Cursors.Default
    End Sub

    Private Sub MI_Exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MI_Exit.Click
        Application.Exit()
    End Sub

    Private Sub MI_Search_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MI_Search.Click
        PB_Search_Click(Nothing, Nothing)
    End Sub

    Private Sub Frm_Main_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown

        If e.KeyCode = Keys.Up Then

        End If

        If e.KeyCode = Keys.Down Then

        End If
        If e.KeyCode = Keys.Left Then
            If Page > 1 Then PB_Prev_Click(Nothing, Nothing)
        End If

        If e.KeyCode = Keys.Right Then
            ' Lb_TotalPages.Text is converted to a number for the comparison.
            If Page < Me.Lb_TotalPages.Text Then PB_Next_Click(Nothing, Nothing)
        End If

        If e.KeyCode = Keys.Enter Then
            If Me.Txt_Search.Focused = True Then PB_Search_Click(Nothing, Nothing)
        End If

    End Sub

    Private Sub Txt_Search_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Txt_Search.KeyUp
        If e.KeyCode = Keys.Enter Then
            PB_Search_Click(Nothing, Nothing)
        End If
    End Sub

    Private Sub Mi_Options_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Mi_Options.Click
        Frm_Options.ShowDialog()
    End Sub

    Private Sub MI_ShowID_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MI_ShowID.Click
        MI_ShowID.Checked = Not MI_ShowID.Checked
        ' Re-renders the current page so the ID section appears or disappears at once.
        GetPageRes()
    End Sub

    Private Sub PB_Paste_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PB_Paste.Click
        Me.Txt_Search.Text = Clipboard.GetDataObject.GetData(DataFormats.Text, True)
    End Sub

    Private Sub PB_Prev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PB_Prev.Click
        If Page <= 1 Then Exit Sub
        Cursor.Current = Cursors.WaitCursor
        Page -= 1
        Me.Lb_CurrentPage.Text = Page

        Me.PB_Next.Image = My.Resources.next_blue

        ' Reaching page 1 disables Prev; Next is always enabled here because a later page now
        ' exists.
        If Page <= 1 Then
            Me.PB_Prev.Image = My.Resources.prev_inactive_blue
        Else
            Me.PB_Prev.Image = My.Resources.prev_blue
        End If


        GetPageRes()
        Cursor.Current = Cursors.Default
    End Sub

    Private Sub PB_Next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PB_Next.Click
        ' Also stops paging when Page and the page total are both 0 after an empty search.
        If Page >= Me.Lb_TotalPages.Text Then Exit Sub
        Cursor.Current = Cursors.WaitCursor
        Page += 1
        Me.Lb_CurrentPage.Text = Page

        If Page >= Me.Lb_TotalPages.Text Then
            Me.PB_Next.Image = My.Resources.next_inactive_blue
        Else
            Me.PB_Next.Image = My.Resources.next_blue
        End If

        ' Page is at least 2 now, so Prev is always enabled.
        Me.PB_Prev.Image = My.Resources.prev_blue

        GetPageRes()
        Cursor.Current = Cursors.Default
    End Sub

    Private Sub PB_Search_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PB_Search.Click

        If CheckInput() = False Then
            Exit Sub
        End If

        Cursor.Current = Cursors.WaitCursor

        Me.PB_Next.Image = My.Resources.next_inactive_blue
        Me.PB_Prev.Image = My.Resources.prev_inactive_blue

        Dim DA As New DSTableAdapters.MainTableAdapter

        DA.Connection.Open()
        Dim C As New SqlServerCe.SqlCeCommand("SELECT count(ID) FROM [Main] where [" & Me.CB_SearchBy.SelectedItem & "] LIKE @Search", DA.Connection)
        C.Parameters.AddWithValue("@Search", Me.Txt_Search.Text.Replace("*", "%"))

        Dim Cnt As Integer = C.ExecuteScalar
        DA.Connection.Close()

        Me.Lb_TotalRes.Text = Cnt & " Airports."


        If Cnt <> 0 Then

            ' Example: 12 matches give 12 / 5 = 2.4, rounded up to 3 pages.
            Me.Lb_TotalPages.Text = Math.Ceiling(Cnt / ResPerPage)
            ' Next is enabled only when there is more than one page.
            If Me.Lb_TotalPages.Text > 1 Then Me.PB_Next.Image = My.Resources.next_blue
            Me.Lb_CurrentPage.Text = 1

            Page = 1

            GetPageRes()
        Else
            ' The zeros make both arrow handlers exit early until the next search that finds
            ' matches.
            Me.Lb_TotalPages.Text = 0
            Me.Lb_CurrentPage.Text = 0
            Page = 0

            Me.WB.DocumentText = FixPath(My.Resources.Welcome)
        End If

        Cursor.Current = Cursors.Default

    End Sub

    Private Sub CB_SearchBy_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CB_SearchBy.SelectedIndexChanged
        ' Limits input length for the chosen search field: index 0 allows 3 characters, index 1
        ' allows 4, and any other index allows 100.
        Select Case Me.CB_SearchBy.SelectedIndex
            Case 1
                Me.Txt_Search.MaxLength = 4
            Case 0
                Me.Txt_Search.MaxLength = 3
            Case Else
                Me.Txt_Search.MaxLength = 100
        End Select
    End Sub


    Function FixPath(ByVal Str As String) As String
        ' Takes the directory of the assembly's CodeBase, escapes spaces as %20, turns backslashes
        ' into slashes and appends a trailing slash.
        Dim AppPath As String = IO.Path.GetDirectoryName(Reflection.Assembly.GetExecutingAssembly.GetName.CodeBase).Replace(" ", "%20").Replace("\", "/") & "/"

        ' Drops the first character of the built path.
        AppPath = AppPath.Substring(1)

        ' Every $$$ token in the HTML becomes that path.
        Str = Str.Replace("$$$", AppPath)

        ' As a side effect, copies each rendered page into the options form's text box.
        Frm_Options.Txt_HTML.Text = Str

        Return Str
    End Function

End Class
