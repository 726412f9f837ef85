<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Main
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Private mainMenu1 As System.Windows.Forms.MainMenu

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_Main))
        Me.mainMenu1 = New System.Windows.Forms.MainMenu()
        Me.MenuItem1 = New System.Windows.Forms.MenuItem()
        Me.MI_Exit = New System.Windows.Forms.MenuItem()
        Me.MI_About = New System.Windows.Forms.MenuItem()
        Me.MenuItem7 = New System.Windows.Forms.MenuItem()
        Me.MI_ShowID = New System.Windows.Forms.MenuItem()
        Me.Mi_Options = New System.Windows.Forms.MenuItem()
        Me.MenuItem8 = New System.Windows.Forms.MenuItem()
        Me.MI_Add = New System.Windows.Forms.MenuItem()
        Me.MI_Edit = New System.Windows.Forms.MenuItem()
        Me.MenuItem10 = New System.Windows.Forms.MenuItem()
        Me.MenuItem2 = New System.Windows.Forms.MenuItem()
        Me.MenuItem3 = New System.Windows.Forms.MenuItem()
        Me.MenuItem4 = New System.Windows.Forms.MenuItem()
        Me.MenuItem5 = New System.Windows.Forms.MenuItem()
        Me.MenuItem6 = New System.Windows.Forms.MenuItem()
        Me.MenuItem9 = New System.Windows.Forms.MenuItem()
        Me.MI_Search = New System.Windows.Forms.MenuItem()
        Me.Txt_Search = New System.Windows.Forms.TextBox()
        Me.WB = New System.Windows.Forms.WebBrowser()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Lb_TotalRes = New System.Windows.Forms.Label()
        Me.Lb_TotalPages = New System.Windows.Forms.Label()
        Me.Lb_CurrentPage = New System.Windows.Forms.Label()
        Me.PB_Paste = New System.Windows.Forms.PictureBox()
        Me.PB_Prev = New System.Windows.Forms.PictureBox()
        Me.PB_Next = New System.Windows.Forms.PictureBox()
        Me.CB_SearchBy = New System.Windows.Forms.ComboBox()
        Me.PB_Search = New System.Windows.Forms.PictureBox()
        Me.SuspendLayout()
        '
        'mainMenu1
        '
        Me.mainMenu1.MenuItems.Add(Me.MenuItem1)
        Me.mainMenu1.MenuItems.Add(Me.MI_Search)
        '
        'MenuItem1
        '
        Me.MenuItem1.MenuItems.Add(Me.MI_Exit)
        Me.MenuItem1.MenuItems.Add(Me.MI_About)
        Me.MenuItem1.MenuItems.Add(Me.MenuItem7)
        Me.MenuItem1.MenuItems.Add(Me.MI_ShowID)
        Me.MenuItem1.MenuItems.Add(Me.Mi_Options)
        Me.MenuItem1.MenuItems.Add(Me.MenuItem8)
        Me.MenuItem1.MenuItems.Add(Me.MI_Add)
        Me.MenuItem1.MenuItems.Add(Me.MI_Edit)
        Me.MenuItem1.MenuItems.Add(Me.MenuItem10)
        Me.MenuItem1.MenuItems.Add(Me.MenuItem2)
        Me.MenuItem1.Text = "Menu"
        '
        'MI_Exit
        '
        Me.MI_Exit.Text = "Exit"
        '
        'MI_About
        '
        Me.MI_About.Text = "About .."
        '
        'MenuItem7
        '
        Me.MenuItem7.Text = "-"
        '
        'MI_ShowID
        '
        Me.MI_ShowID.Enabled = False
        Me.MI_ShowID.Text = "Show Airport ID"
        '
        'Mi_Options
        '
        Me.Mi_Options.Enabled = False
        Me.Mi_Options.Text = "Options .."
        '
        'MenuItem8
        '
        Me.MenuItem8.Text = "-"
        '
        'MI_Add
        '
        Me.MI_Add.Enabled = False
        Me.MI_Add.Text = "Add Location .."
        '
        'MI_Edit
        '
        Me.MI_Edit.Enabled = False
        Me.MI_Edit.Text = "Edit Location .."
        '
        'MenuItem10
        '
        Me.MenuItem10.Text = "-"
        '
        'MenuItem2
        '
        Me.MenuItem2.Enabled = False
        Me.MenuItem2.MenuItems.Add(Me.MenuItem3)
        Me.MenuItem2.MenuItems.Add(Me.MenuItem4)
        Me.MenuItem2.MenuItems.Add(Me.MenuItem5)
        Me.MenuItem2.MenuItems.Add(Me.MenuItem6)
        Me.MenuItem2.MenuItems.Add(Me.MenuItem9)
        Me.MenuItem2.Text = "Sort By :"
        '
        'MenuItem3
        '
        Me.MenuItem3.Checked = True
        Me.MenuItem3.Text = "IATA"
        '
        'MenuItem4
        '
        Me.MenuItem4.Text = "ICAO"
        '
        'MenuItem5
        '
        Me.MenuItem5.Text = "Country"
        '
        'MenuItem6
        '
        Me.MenuItem6.Text = "Airport Name"
        '
        'MenuItem9
        '
        Me.MenuItem9.Text = "City"
        '
        'MI_Search
        '
        Me.MI_Search.Text = "Search"
        '
        'Txt_Search
        '
        Me.Txt_Search.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Search.Location = New System.Drawing.Point(24, 3)
        Me.Txt_Search.MaxLength = 3
        Me.Txt_Search.Name = "Txt_Search"
        Me.Txt_Search.Size = New System.Drawing.Size(122, 21)
        Me.Txt_Search.TabIndex = 0
        '
        'WB
        '
        Me.WB.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.WB.Location = New System.Drawing.Point(0, 50)
        Me.WB.Name = "WB"
        Me.WB.Size = New System.Drawing.Size(240, 218)
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(65, 28)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(22, 19)
        Me.Label3.Text = "Of"
        '
        'Lb_TotalRes
        '
        Me.Lb_TotalRes.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lb_TotalRes.Location = New System.Drawing.Point(151, 28)
        Me.Lb_TotalRes.Name = "Lb_TotalRes"
        Me.Lb_TotalRes.Size = New System.Drawing.Size(84, 20)
        Me.Lb_TotalRes.Text = "0 Airports"
        Me.Lb_TotalRes.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lb_TotalPages
        '
        Me.Lb_TotalPages.Location = New System.Drawing.Point(88, 28)
        Me.Lb_TotalPages.Name = "Lb_TotalPages"
        Me.Lb_TotalPages.Size = New System.Drawing.Size(27, 20)
        Me.Lb_TotalPages.Text = "0"
        Me.Lb_TotalPages.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Lb_CurrentPage
        '
        Me.Lb_CurrentPage.Location = New System.Drawing.Point(29, 28)
        Me.Lb_CurrentPage.Name = "Lb_CurrentPage"
        Me.Lb_CurrentPage.Size = New System.Drawing.Size(28, 20)
        Me.Lb_CurrentPage.Text = "0"
        Me.Lb_CurrentPage.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'PB_Paste
        '
        Me.PB_Paste.Image = CType(resources.GetObject("PB_Paste.Image"), System.Drawing.Image)
        Me.PB_Paste.Location = New System.Drawing.Point(2, 4)
        Me.PB_Paste.Name = "PB_Paste"
        Me.PB_Paste.Size = New System.Drawing.Size(19, 18)
        Me.PB_Paste.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        '
        'PB_Prev
        '
        Me.PB_Prev.Location = New System.Drawing.Point(2, 24)
        Me.PB_Prev.Name = "PB_Prev"
        Me.PB_Prev.Size = New System.Drawing.Size(25, 25)
        Me.PB_Prev.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        '
        'PB_Next
        '
        Me.PB_Next.Location = New System.Drawing.Point(121, 24)
        Me.PB_Next.Name = "PB_Next"
        Me.PB_Next.Size = New System.Drawing.Size(25, 25)
        '
        'CB_SearchBy
        '
        Me.CB_SearchBy.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CB_SearchBy.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_SearchBy.Items.Add("IATA")
        Me.CB_SearchBy.Items.Add("ICAO")
        Me.CB_SearchBy.Items.Add("Country")
        Me.CB_SearchBy.Items.Add("Airport")
        Me.CB_SearchBy.Items.Add("City")
        Me.CB_SearchBy.Items.Add("Region")
        Me.CB_SearchBy.Location = New System.Drawing.Point(172, 2)
        Me.CB_SearchBy.Name = "CB_SearchBy"
        Me.CB_SearchBy.Size = New System.Drawing.Size(65, 22)
        Me.CB_SearchBy.TabIndex = 15
        '
        'PB_Search
        '
        Me.PB_Search.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PB_Search.Image = CType(resources.GetObject("PB_Search.Image"), System.Drawing.Image)
        Me.PB_Search.Location = New System.Drawing.Point(148, 3)
        Me.PB_Search.Name = "PB_Search"
        Me.PB_Search.Size = New System.Drawing.Size(22, 21)
        '
        'Frm_Main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(154, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(240, 268)
        Me.Controls.Add(Me.PB_Search)
        Me.Controls.Add(Me.CB_SearchBy)
        Me.Controls.Add(Me.PB_Next)
        Me.Controls.Add(Me.PB_Prev)
        Me.Controls.Add(Me.PB_Paste)
        Me.Controls.Add(Me.Lb_CurrentPage)
        Me.Controls.Add(Me.Lb_TotalPages)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Txt_Search)
        Me.Controls.Add(Me.WB)
        Me.Controls.Add(Me.Lb_TotalRes)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Menu = Me.mainMenu1
        Me.Name = "Frm_Main"
        Me.Text = "BRIRENEX Airport Codes"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Txt_Search As System.Windows.Forms.TextBox
    Friend WithEvents WB As System.Windows.Forms.WebBrowser
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Lb_TotalRes As System.Windows.Forms.Label
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents MI_Exit As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem7 As System.Windows.Forms.MenuItem
    Friend WithEvents MI_About As System.Windows.Forms.MenuItem
    Friend WithEvents Mi_Options As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem8 As System.Windows.Forms.MenuItem
    Friend WithEvents MI_Add As System.Windows.Forms.MenuItem
    Friend WithEvents MI_Edit As System.Windows.Forms.MenuItem
    Friend WithEvents MI_Search As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem10 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem4 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem5 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem6 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem9 As System.Windows.Forms.MenuItem
    Friend WithEvents Lb_TotalPages As System.Windows.Forms.Label
    Friend WithEvents Lb_CurrentPage As System.Windows.Forms.Label
    Friend WithEvents MI_ShowID As System.Windows.Forms.MenuItem
    Friend WithEvents PB_Paste As System.Windows.Forms.PictureBox
    Friend WithEvents PB_Prev As System.Windows.Forms.PictureBox
    Friend WithEvents PB_Next As System.Windows.Forms.PictureBox
    Friend WithEvents CB_SearchBy As System.Windows.Forms.ComboBox
    Friend WithEvents PB_Search As System.Windows.Forms.PictureBox
End Class
