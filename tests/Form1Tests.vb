''' <summary>
''' Checks that the main window builds from its resources and that its buttons and menus act as
''' expected, driven by clicking controls in code. Each link check goes through
''' AddressesHandedToShell, which notes the log's length before a click and reads only what that
''' click appended, so earlier entries never leak into later assertions.
''' </summary>
Public Class Form1Tests

    ' Clicks the item and returns the addresses that the click handed to the shell, as Mono's
    ' process log records them. Mono itself cannot open a browser and throws Win32Exception.
    Private Shared Function AddressesHandedToShell(ByVal click As Action) As List(Of String)
        Dim log As String = Environment.GetEnvironmentVariable("MONO_LOG_DEST")
        ' The log must already exist here, since FileInfo.Length throws for a missing file.
        Dim before As Long = New FileInfo(log).Length
        Try
            click()
        Catch ex As Win32Exception
        End Try
        Dim text As String
        ' ReadWrite sharing lets this open succeed while the runtime still holds the log open for
        ' writing.
        Using stream As New FileStream(log, FileMode.Open, FileAccess.Read, FileShare.ReadWrite)
            stream.Seek(before, SeekOrigin.Begin)
            text = New StreamReader(stream).ReadToEnd()
        End Using
        ' Because \S+ stops at the first whitespace, each matching log line yields exactly the
        ' address token it names.
        Return (From m As Match In Regex.Matches(text, "Couldn't find executable (\S+)") Select m.Groups(1).Value).ToList()
    End Function

    <Fact>
    Public Sub MainWindowBuildsFromItsResources()
        Using form As New Form1()
            Assert.Equal("Select Website to Launch", form.GroupBox1.Text)
            ' Only buttons with an image are counted.
            Assert.Equal(24, form.GroupBox1.Controls.OfType(Of Button)().Count(Function(b) b.Image IsNot Nothing))
            Assert.NotNull(form.Icon)
        End Using
    End Sub

    <Fact>
    Public Sub EachPictureButtonHandsItsOwnAddressToTheShell()
        Using form As New Form1()
            form.Show()
            Dim addresses As New Dictionary(Of String, String)
            For Each button As Button In form.GroupBox1.Controls
                ' Single fails the test unless each click hands over exactly one address, and Add
                ' throws if two buttons share a name.
                addresses.Add(button.Name, AddressesHandedToShell(AddressOf button.PerformClick).Single())
            Next
            ' Twenty-four distinct values means no two buttons open the same site.
            Assert.Equal(24, addresses.Values.Distinct().Count())
            Assert.Equal("http://www.barney.com/usa/", addresses("Barney"))
        End Using
    End Sub

    <Fact>
    Public Sub HomeMenuHandsThePublishersAddressToTheShell()
        Using form As New Form1()
            Assert.Equal({"http://www.kidsmivobex.com"}, AddressesHandedToShell(AddressOf form.KidsMivoBexWebsiteHomeToolStripMenuItem.PerformClick))
        End Using
    End Sub

    <Fact>
    Public Sub AboutMenuShowsTheAboutBoxAgainAfterOk()
        Using form As New Form1()
            form.AboutKidsMivoBexNogginBrowserToolStripMenuItem.PerformClick()
            Dim box As AboutBox1 = Global.ZENVALOR.My.MyProject.Forms.AboutBox1
            Assert.True(box.Visible)
            Assert.Equal("Version " & GetType(Form1).Assembly.GetName().Version.ToString(), box.LabelVersion.Text)
            box.OKButton.PerformClick()
            Assert.True(box.IsDisposed)
            form.AboutKidsMivoBexNogginBrowserToolStripMenuItem.PerformClick()
            ' The default instance was disposed by OK, so asking for it again should build a new
            ' form.
            Dim again As AboutBox1 = Global.ZENVALOR.My.MyProject.Forms.AboutBox1
            Assert.NotSame(box, again)
            Assert.True(again.Visible)
            again.Close()
        End Using
    End Sub

    <Fact>
    Public Sub ExitMenuClosesTheMainWindow()
        ' No Using block here, because the exit item itself is expected to dispose the shown form.
        Dim form As New Form1()
        form.Show()
        form.ExitToolStripMenuItem.PerformClick()
        Assert.True(form.IsDisposed)
    End Sub

End Class
