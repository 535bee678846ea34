''' <summary>
''' Main window of a launcher that opens fixed web pages in the browser. Each show button, and one
''' menu item, passes a single hard-coded address to Process.Start, which hands it to the shell so
''' the user's default browser displays it. The handlers share no state and may run in any order,
''' because each click stands alone and the form holds no data. Two other menu items behave
''' differently: one closes this form and one opens a separate about window.
''' </summary>
Public Class Form1

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        ' Close raises this form's closing events and then disposes it. A closing handler that
        ' cancels would keep the form open, but none is defined in this class.
        Me.Close()
    End Sub

    Private Sub AboutKidsMivoBexNogginBrowserToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutKidsMivoBexNogginBrowserToolStripMenuItem.Click
        ' Show opens the about window modelessly and returns at once, so the main form stays
        ' usable while it is open.
        AboutBox1.Show()
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub GroupBox1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox1.Enter

    End Sub

    ''' <summary>
    ''' The Handles clause, not the method name, decides which button runs this. If a button is
    ''' renamed, the Handles clause must be renamed with it, or the button stops responding.
    ''' </summary>
    Private Sub Barney_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Barney.Click
        ' Given a bare address, Process.Start lets the shell open it in the default browser and
        ' returns without waiting for the page to load. Any exception from the launch propagates
        ' out of this handler.
        System.Diagnostics.Process.Start("http://www.barney.com/usa/")
    End Sub

    Private Sub AngelinaBallerina_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AngelinaBallerina.Click
        System.Diagnostics.Process.Start("http://www.angelinaballerina.com/usa/home.html")
    End Sub

    Private Sub KidsMivoBexWebsiteHomeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KidsMivoBexWebsiteHomeToolStripMenuItem.Click
        ' This launch comes from a menu item rather than a show button, but it follows the same
        ' pattern: one literal address, with no state read or written.
        System.Diagnostics.Process.Start("http://www.kidsmivobex.com")
    End Sub

    Private Sub Backyardigans_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Backyardigans.Click
        System.Diagnostics.Process.Start("http://www.nickjr.com/playtime/shows/backyardigans/index.jhtml")
    End Sub

    Private Sub Batman_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Batman.Click
        System.Diagnostics.Process.Start("http://kids.aol.com/games/online-games/batman-game")
    End Sub

    Private Sub Berensteinbears_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Berensteinbears.Click
        System.Diagnostics.Process.Start("http://www.berenstainbears.com/learnfun.html")
    End Sub

    Private Sub BluesClues_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BluesClues.Click
        System.Diagnostics.Process.Start("http://www.nickjr.com/playtime/shows/blue/index.jhtml")
    End Sub

    Private Sub BOZ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BOZ.Click
        System.Diagnostics.Process.Start("http://www.bozthebear.com/fun/games.asp")
    End Sub

    Private Sub BugsBunny_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BugsBunny.Click
        System.Diagnostics.Process.Start("http://looneytunes.warnerbros.com/web/kids/kids.jsp")
    End Sub

    Private Sub Caillou_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Caillou.Click
        System.Diagnostics.Process.Start("http://pbskids.org/caillou/")
    End Sub

    Private Sub CookieMonster_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CookieMonster.Click
        ' The whole address, including its query string and the empty parameter between the two
        ' separators, reaches the shell exactly as written. Any edit must therefore keep it a
        ' valid absolute address.
        System.Diagnostics.Process.Start("http://www.sesameworkshop.org/sesamestreet/?scrollerId=cookie&&")
    End Sub

    Private Sub GoDiegoGo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GoDiegoGo.Click
        System.Diagnostics.Process.Start("http://www.nickjr.com/playtime/shows/diego/index.jhtml")
    End Sub

    Private Sub Dora_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Dora.Click
        System.Diagnostics.Process.Start("http://www.nickjr.com/playtime/shows/dora/index.jhtml")
    End Sub

    Private Sub DrSeuss_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DrSeuss.Click
        System.Diagnostics.Process.Start("http://www.seussville.com/main.php?section=home&isbn=&catalogID=&eventID=")
    End Sub

    Private Sub Elmo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Elmo.Click
        System.Diagnostics.Process.Start("http://www.sesameworkshop.org/sesamestreet/elmosworld/")
    End Sub

    Private Sub KaiLan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KaiLan.Click
        System.Diagnostics.Process.Start("http://www.nickjr.com/playtime/shows/niha/index.jhtml")
    End Sub

    Private Sub LittleBill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LittleBill.Click
        System.Diagnostics.Process.Start("http://www.nickjr.com/playtime/shows/bill/index.jhtml")
    End Sub

    Private Sub MaxandRuby_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaxandRuby.Click
        System.Diagnostics.Process.Start("http://www.nickjr.com/playtime/shows/max_ruby/index.jhtml")
    End Sub

    Private Sub Pinky_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pinky.Click
        System.Diagnostics.Process.Start("http://www.noggin.com/shows/pinky.php")
    End Sub

    Private Sub SesameStreet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SesameStreet.Click
        System.Diagnostics.Process.Start("http://www.sesameworkshop.org/sesamestreet/")
    End Sub

    Private Sub Spiderman_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Spiderman.Click
        System.Diagnostics.Process.Start("http://www.hasbro.com/monkeybartv/default.cfm?page=Brands/BrandResults&brand=805")
    End Sub

    Private Sub ThomasTheTrain_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ThomasTheTrain.Click
        ' The identifier in the query string is part of the literal. The button therefore always
        ' opens that one page, whatever else has happened on the form.
        System.Diagnostics.Process.Start("http://www.sproutonline.com/SPROUT/games/program.aspx?id=cb57df9a-f5b5-48cb-ba82-997a018177e0")
    End Sub

    Private Sub Veggietales_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Veggietales.Click
        System.Diagnostics.Process.Start("http://kids.yahoo.com/games/game/jumpship")
    End Sub

    Private Sub WonderPets_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WonderPets.Click
        System.Diagnostics.Process.Start("http://www.nickjr.com/playtime/shows/wonder_pets/index.jhtml")
    End Sub

    Private Sub Wubbzy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Wubbzy.Click
        ' Nothing enumerates these buttons or shares their addresses, so each new site needs its
        ' own handler like this one. Removing a control means removing its handler too, or the
        ' Handles clause no longer compiles.
        System.Diagnostics.Process.Start("http://www.nickjr.com/playtime/shows/wubb/index.jhtml")
    End Sub

End Class
