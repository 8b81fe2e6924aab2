''' <summary>
''' xUnit tests that drive Form1 only through its controls. Each test builds and shows a form with
''' ShownForm, sets radio buttons and text boxes, and clicks buttons with PerformClick. It then
''' reads back text, the picture or whether the form was disposed. When a click opens a box that
''' waits for an answer, Answering clicks the wanted button so the test can carry on.
''' </summary>
Public Class Form1Tests

    Private Shared Function ShownForm() As Form1
        Dim f As New Form1()
        ' Showing the form creates its controls and runs its load handling, so anything set up
        ' then is in place before the test touches it.
        f.Show()
        Return f
    End Function

    ' Runs the action and clicks the message box button with this text once the box is open.
    Private Shared Function Answering(answer As String, action As Action) As Boolean
        Dim answered = False
        ' This is a Windows Forms timer, so its ticks run on the UI thread and keep firing while
        ' the action waits inside a modal box.
        Using t As New Timer With {.Interval = 200}
            AddHandler t.Tick, Sub()
                                   ' Every 200 ms it gathers matching buttons from all open forms;
                                   ' ToList takes a snapshot first, because clicking can close a
                                   ' form and change the collections.
                                   For Each button In Application.OpenForms.Cast(Of Form)().SelectMany(Function(o) o.Controls.OfType(Of Button)()).Where(Function(x) x.Text = answer).ToList()
                                       ' The timer stops before the click so a later tick cannot
                                       ' click again.
                                       t.Stop()
                                       answered = True
                                       button.PerformClick()
                                   Next
                               End Sub
            t.Start()
            action()
        End Using
        ' False means no button with that text showed up while the action ran.
        Return answered
    End Function

    <Fact>
    Public Sub MainWindowOpensWithProfilesMaterialsAndPicture()
        Using f = ShownForm()
            Assert.Equal("Telmeren® Material Calculation Program", f.Text)
            Assert.Equal(5, f.Controls.OfType(Of RadioButton)().Count())
            Assert.Equal(7, f.malzemelistesi_cmb.Items.Count)
            Assert.NotNull(f.resim_rsm.Image)
        End Using
    End Sub

    <Fact>
    Public Sub EachProfileShowsItsOwnPicture()
        Using f = ShownForm()
            ' The blank placeholders differ in width, so the size tells which resource is shown.
            Dim cases = {(f.dolu_rdb, Telmeren.My.Resources.dolu), (f.kare_rdb, Telmeren.My.Resources.kare),
                         (f.dikdortgen_rdb, Telmeren.My.Resources.dikdörtgen), (f.altıgen_rdb, Telmeren.My.Resources.altıgen),
                         (f.dairesel_rdb, Telmeren.My.Resources.yuvarlak)}
            For Each c In cases
                ' Checking one radio button clears the others in the same container, so each case
                ' starts with only that profile chosen.
                c.Item1.Checked = True
                Assert.Equal(c.Item2.Size, f.resim_rsm.Image.Size)
            Next
        End Using
    End Sub

    <Theory>
    <InlineData("dolu_rdb", "20", "", "", 0.000314159)>
    <InlineData("dairesel_rdb", "20", "", "", 0.000113097)>
    <InlineData("dikdortgen_rdb", "", "40", "20", 0.000224)>
    <InlineData("kare_rdb", "", "30", "", 0.000224)>
    <InlineData("altıgen_rdb", "", "20", "", 0.000346410)>
    Public Sub HesaplaGivesVolumeAndPrice(profile As String, d As String, a As String, b As String, volume As Double)
        Using f = ShownForm()
            ' Controls looks the radio button up by its Name among the form's direct controls.
            CType(f.Controls(profile), RadioButton).Checked = True
            f.cap_txt.Text = d
            f.a_txt.Text = a
            f.b_txt.Text = b
            f.l_txt.Text = "100"
            f.s_txt.Text = "2"
            f.tl_txt.Text = "50"
            f.yogunluk_txt.Text = "8"
            f.Hesapla.PerformClick()
            ' For the solid case, the expected price is 0.000314159 × 400000 ≈ 125.66.
            Assert.Equal(volume, CDbl(f.hacim_txt.Text), 9)
            ' 50 per kg, 8 g/cm³ = 8000 kg/m³.
            Assert.Equal(CDbl(f.hacim_txt.Text) * 400000, CDbl(f.fiyat_txt.Text), 6)
        End Using
    End Sub

    <Fact>
    Public Sub HesaplaWritesNothingOnEmptyFieldOrWithNoProfile()
        Using f = ShownForm()
            f.dolu_rdb.Checked = True
            ' An empty diameter must open a box answered with OK and leave both results blank.
            Assert.True(Answering("OK", Sub() f.Hesapla.PerformClick()))
            Assert.Equal("", f.hacim_txt.Text)
            Assert.Equal("", f.fiyat_txt.Text)

            f.dolu_rdb.Checked = False
            f.hacim_txt.Text = "eski"
            f.fiyat_txt.Text = "eski"
            ' This click runs without Answering, so the test also counts on no box opening when no
            ' profile is chosen.
            f.Hesapla.PerformClick()
            Assert.Equal("eski", f.hacim_txt.Text)
            Assert.Equal("eski", f.fiyat_txt.Text)
        End Using
    End Sub

    <Fact>
    Public Sub TemizleClearsTextBoxesOnly()
        Using f = ShownForm()
            f.kare_rdb.Checked = True
            f.malzemelistesi_cmb.Text = "Bakır"
            Dim picture = f.resim_rsm.Image
            Dim boxes = {f.yogunluk_txt, f.s_txt, f.cap_txt, f.a_txt, f.b_txt, f.l_txt, f.tl_txt, f.hacim_txt, f.fiyat_txt}
            For Each t In boxes
                t.Text = "5"
            Next
            f.Button2.PerformClick()
            Assert.All(boxes, Sub(t) Assert.Equal("", t.Text))
            Assert.True(f.kare_rdb.Checked)
            Assert.Equal("Bakır", f.malzemelistesi_cmb.Text)
            ' Assert.Same checks that the very same Image object is still shown.
            Assert.Same(picture, f.resim_rsm.Image)
        End Using
    End Sub

    <Theory>
    <InlineData("No", False)>
    <InlineData("Yes", True)>
    Public Sub CikisClosesOnlyOnYes(answer As String, closed As Boolean)
        Using f = ShownForm()
            ' On Yes, Close disposes the shown form; on No it stays open and undisposed.
            Answering(answer, Sub() f.Button3.PerformClick())
            Assert.Equal(closed, f.IsDisposed)
        End Using
    End Sub
End Class
