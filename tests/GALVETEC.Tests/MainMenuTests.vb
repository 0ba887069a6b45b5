''' <summary>Login through Login_Page, the menus each role keeps, and every menu item's screen.</summary>
Public Class MainMenuTests
    Public Sub New()
        ' Reset runs before each test, since xUnit builds a new instance for each.
        Reset()
    End Sub

    <Fact>
    Public Sub AdminLoginShowsTheMainMenuWithTheDashboard()
        Run(Sub()
                Dim Menu = LoginAs("admin", "admin12345")
                Assert.True(Menu.Visible)
                ' Login_Page is the My.Forms default instance; after login it is hidden while its
                ' user and password boxes stay enabled.
                With GALVETEC.My.MyProject.Forms.Login_Page
                    Assert.False(.Visible)
                    Assert.True(.TUSER.Enabled AndAlso .TPASS.Enabled)
                End With
                ' The menu opens with the dashboard as the first control of PanelIsi.
                Assert.IsType(Of Dashboard_List)(Menu.PanelIsi.Controls(0))
                Assert.Equal("Administrator", Menu.btnUser.Text)
                Assert.True(Menu.btn8.Enabled AndAlso Menu.btnPembayaran.Enabled AndAlso Menu.btnResepPasien.Enabled)
                Assert.Equal({"Server terhubung"}, Messages)
            End Sub)
    End Sub

    <Fact>
    Public Sub EmptyServerBoxGetsItsMessageAndNoLogin()
        Run(Sub()
                Dim Page = GALVETEC.My.MyProject.Forms.Login_Page
                Page.Show()
                Page.TSERVER.Text = ""
                ' TBLOGIN is disabled beforehand so the assertion shows that the empty-server
                ' check did not enable it.
                Page.TBLOGIN.Enabled = False
                Page.btnCek.PerformClick()
                Assert.Equal({"Isi Dahulu IP Server"}, Messages)
                Assert.False(Page.TBLOGIN.Enabled)
                Page.TSERVER.Text = "127.0.0.1:1"
                Page.btnCek.PerformClick()
                Assert.False(Page.TBLOGIN.Enabled OrElse Page.TUSER.Enabled OrElse Page.TPASS.Enabled)
                Page.Hide()
            End Sub)
        ' Restores ThisServer after the check against the unanswering host.
        ThisServer = Server
    End Sub

    <Fact>
    Public Sub LoketAndPetugasPoliKeepTheirMenus()
        ' The users are posted before Run so they exist when LoginAs runs; only the Petugas Poli
        ' gets a clinic, which is read back as ThisPoliKlinikParam.
        Post("user.php?aksi=create", "user", "loket", "pass", "loket12345", "hak", "Loket", "poliklinikid", "")
        Post("user.php?aksi=create", "user", "poli", "pass", "poli123456", "hak", "Petugas Poli", "poliklinikid", "1")
        Run(Sub()
                Dim Menu = LoginAs("loket", "loket12345")
                Assert.Equal("Loket", Menu.btnUser.Text)
                Assert.False(Menu.btn8.Enabled OrElse Menu.btnRegistrasiPelayanan.Enabled OrElse Menu.btnResepPasien.Enabled OrElse Menu.btnDetailPelayanan.Enabled)
                Assert.True(Menu.btn1.Enabled AndAlso Menu.btnPasienBaru.Enabled AndAlso Menu.btnPembayaran.Enabled)
                Menu = LoginAs("poli", "poli123456")
                Assert.Equal("1", ThisPoliKlinikParam)
                Assert.False(Menu.btn1.Enabled OrElse Menu.btn8.Enabled OrElse Menu.btnPasienBaru.Enabled OrElse Menu.btnPembayaran.Enabled)
                Assert.True(Menu.btnRegistrasiPelayanan.Enabled AndAlso Menu.btnResepPasien.Enabled AndAlso Menu.btnPelaporan.Enabled)
            End Sub)
    End Sub

    <Fact>
    Public Sub EveryMenuItemOpensItsScreen()
        Run(Sub()
                Dim Menu = LoginAsAdmin()
                ' Reads every private instance field of Main_Menu and keeps the ToolStripMenuItems
                ' and ToolStripButtons; TryCast gives Nothing for other fields, which fails both
                ' TypeOf checks, and btnRawatInap is left out to be clicked on its own below.
                Dim Items = Menu.GetType().GetFields(Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Select(Function(f) TryCast(f.GetValue(Menu), ToolStripItem)).Where(Function(i) TypeOf i Is ToolStripMenuItem OrElse (TypeOf i Is ToolStripButton AndAlso i IsNot Menu.btnRawatInap)).ToList()
                Dim Opened As New List(Of String)
                For Each Item In Items
                    ' Emptying PanelIsi first means that any control found after the click was put
                    ' there by this item; items that open dialogs leave the panel empty and show
                    ' up in Messages instead.
                    Menu.PanelIsi.Controls.Clear()
                    Item.PerformClick()
                    ' Lets pending window messages run before the panel is read.
                    Application.DoEvents()
                    If Menu.PanelIsi.Controls.Count > 0 Then Opened.Add(Menu.PanelIsi.Controls(0).GetType().Name)
                Next
                ' Unlike the items above, btnRawatInap is made visible before its click.
                Menu.btnRawatInap.Visible = True
                Menu.btnRawatInap.PerformClick()
                Opened.Add(Menu.PanelIsi.Controls(0).GetType().Name)
                ' Konfigurasi Sistem, Hak Akses User, Detail Pelayanan and Pembayaran open dialogs;
                ' every other item a List screen.
                Assert.Equal({"dialog Compani_Popup", "dialog Pelayanan_Detail_Popup", "dialog Pelayanan_Pembayaran", "dialog User_Popup"}, Messages.OrderBy(Function(m) m))
                ' Names are lower-cased so that type names ending in both "_List" and "_list"
                ' pass.
                Assert.All(Opened, Sub(n) Assert.EndsWith("_list", n.ToLower()))
                ' No two items may open the same screen type.
                Assert.Equal(Opened.Count, Opened.Distinct().Count())
            End Sub)
    End Sub
End Class
