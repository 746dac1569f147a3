' Each test drives the main window as the program shows it, after Load has read the term files.
Public Class AeneasTests

    ''' <summary>
    ''' Shows the form and pumps the message queue once, so Load runs and reads the term files
    ''' before any control is touched. Each test disposes the form through Using.
    ''' </summary>
    Private Shared Function Pencere() As Global.Aeneas.Aeneas
        Dim f As New Global.Aeneas.Aeneas
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    ' The lines of a shipped term file: a term, a tab and its explanation.
    Private Shared Function Satirlar(ByVal dosya As String) As String()
        ' Resolves the file in the folder of the assembly that holds the Aeneas form, so the tests
        ' read the same copy the program loads, whatever the working directory is.
        Return IO.File.ReadAllLines(IO.Path.Combine(IO.Path.GetDirectoryName(GetType(Global.Aeneas.Aeneas).Assembly.Location), dosya))
    End Function

    Private Shared Function Aciklama(ByVal terim As String) As String
        ' Single throws when the term is missing or starts more than one line, so every assertion
        ' that uses this helper also requires the term to be unique. The explanation is the text
        ' after the first tab.
        Return Satirlar("ingilizce.txt").Single(Function(s) s.StartsWith(terim & vbTab)).Split(vbTab)(1)
    End Function

    <Fact>
    Public Sub AbTemasi_KapaninVeAcilinca()
        Using f = Pencere()
            ' TabPage4 and TabPage6 are left out, so only these four pages are checked for gaining
            ' and losing the background image.
            Dim sayfalar = {f.TabPage1, f.TabPage2, f.TabPage3, f.TabPage5}
            f.tema.Checked = False
            Assert.True(sayfalar.All(Function(p) p.BackgroundImage Is Nothing))
            Assert.Equal({Color.DarkOrange, Color.Black, Color.Black}, {f.Label1.ForeColor, f.Label8.ForeColor, f.Label9.ForeColor})
            Assert.True(f.aeneaslogoing.Visible)
            ' The Turkish logo is checked only after TabPage2 is selected.
            f.TabControl1.SelectedTab = f.TabPage2
            Assert.True(f.aeneastrlogo.Visible)

            f.tema.Checked = True
            Assert.True(sayfalar.All(Function(p) p.BackgroundImage IsNot Nothing))
            Assert.Equal({Color.White, Color.White, Color.White}, {f.Label1.ForeColor, f.Label8.ForeColor, f.Label9.ForeColor})
            Assert.False(f.aeneastrlogo.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub Yardim_KirkinciTiklamadaResimCikar()
        Using f = Pencere()
            f.TabControl1.SelectedTab = f.TabPage6
            ' Thirty-nine clicks must leave the picture hidden and the fortieth must show it,
            ' which pins the exact count.
            For i As Integer = 1 To 39
                f.Button7.PerformClick()
            Next
            Assert.False(f.merhabaavrupa.Visible)
            f.Button7.PerformClick()
            Assert.True(f.merhabaavrupa.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub TemizleDugmeleri_SekmeyiBosaltir()
        Using f = Pencere()
            ' Both values are set first, so the assertions show that the clear button resets them
            ' rather than that they started empty.
            f.TextBox1.Text = "x" : f.ProgressBar1.Value = 40
            f.Button2.PerformClick()
            Assert.Equal({"", "", "0"}, {f.ComboBox1.Text, f.TextBox1.Text, CStr(f.ProgressBar1.Value)})

            f.TabControl1.SelectedTab = f.TabPage2
            f.TextBox2.Text = "x" : f.ProgressBar2.Value = 40
            f.Button4.PerformClick()
            Assert.Equal({"", "", "0"}, {f.ComboBox2.Text, f.TextBox2.Text, CStr(f.ProgressBar2.Value)})
        End Using
    End Sub

    <Fact>
    Public Sub IngilizceArama_BuyukHarfVeNoktasizIBulur()
        Dim satir = Satirlar("ingilizce.txt")
        ' The expected bar value is this zero-based row as a percentage of the line count. For
        ' example, row 50 of 200 lines gives CInt(25.0) = 25.
        Dim sira = Array.FindIndex(satir, Function(s) s.StartsWith("directive" & vbTab))
        Using f = Pencere()
            ' Both the upper-case form and the form with a dotless ı and surrounding spaces must
            ' find the term.
            For Each girdi In {"DIRECTIVE", " dırective "}
                f.ComboBox1.Text = girdi
                f.Button1.PerformClick()
                Assert.Equal("direktif", f.TextBox1.Text)
                Assert.Equal(CInt(sira / satir.Length * 100), f.ProgressBar1.Value)
            Next
            f.ComboBox1.Text = "no such term"
            f.Button1.PerformClick()
            Assert.Equal("KAYIT BULUNAMADI!", f.TextBox1.Text)
            ' When no term is found, the bar is expected to end at 100.
            Assert.Equal(100, f.ProgressBar1.Value)
        End Using
    End Sub

    <Fact>
    Public Sub TurkceArama_BulurVeBulamaz()
        Using f = Pencere()
            f.TabControl1.SelectedTab = f.TabPage2
            ' An upper-case entry with Ü on the Turkish tab must return the English term.
            f.ComboBox2.Text = "ÜYE DEVLET"
            f.Button3.PerformClick()
            Assert.Equal("member state", f.TextBox2.Text)
            f.ComboBox2.Text = "olmayan terim"
            f.Button3.PerformClick()
            Assert.Equal("KAYIT BULUNAMADI!", f.TextBox2.Text)
        End Using
    End Sub

    <Fact>
    Public Sub RastgeleTerim_KendiAciklamasiylaGelir()
        Using f = Pencere()
            f.TabControl1.SelectedTab = f.TabPage3
            f.Button5.PerformClick()
            ' Label1 shows the drawn term, and TextBox3 must hold that term's explanation from
            ' ingilizce.txt.
            Assert.Equal(Aciklama(f.Label1.Text), f.TextBox3.Text)
        End Using
    End Sub

    <Fact>
    Public Sub TerimBil_DogruRekorVeBos()
        Using f = Pencere()
            f.TabControl1.SelectedTab = f.TabPage4
            f.Button6.PerformClick()
            ' The first click starts the quiz, and the right explanation is expected on
            ' RadioButton2.
            Assert.Equal(Aciklama(f.LabelSoru.Text), f.RadioButton2.Text)
            f.RadioButton2.Checked = True
            f.Button6.PerformClick()
            ' One right answer moves the question number to 2 and the score from 1 to 101.
            Assert.Equal({"  Doğru!", "2", "101"}, {f.dogrukayip.Text, f.soruno.Text, f.LabelPuan.Text})

            ' With the score forced to 200200, a right answer must give 200350, which is 150 more,
            ' and rekor shows that total with the message.
            f.LabelPuan.Text = "200200"
            f.RadioButton2.Checked = True
            f.Button6.PerformClick()
            Assert.Equal("200350 Skorunuz AB-ALL grubuna gönderilmiştir!:)", f.rekor.Text)

            ' One more click must bring back the start text, question 1 and score 1.
            f.Button6.PerformClick()
            Assert.Equal({"  Başla!", "1", "1"}, {f.dogrukayip.Text, f.soruno.Text, f.LabelPuan.Text})
        End Using
    End Sub

    <Fact>
    Public Sub TerimBil_SureBitince()
        Using f = Pencere()
            f.TabControl1.SelectedTab = f.TabPage4
            f.Button6.PerformClick()
            ' The short interval lets the countdown run out quickly. The loop pumps messages until
            ' the timer disables itself, and the ten-second limit stops the test from hanging.
            f.Timer1.Interval = 10
            Dim son = Date.Now.AddSeconds(10)
            Do While f.Timer1.Enabled AndAlso Date.Now < son
                Application.DoEvents()
                Threading.Thread.Sleep(1)
            Loop
            Assert.Equal({"Süre Bitti!", "0"}, {f.dogrukayip.Text, f.sure.Text})
            ' When time runs out, tick marks RadioButton2's row and every option is disabled.
            Assert.True(f.tick.Visible)
            Assert.Equal(f.RadioButton2.Top, f.tick.Top)
            Assert.False(f.RadioButton1.Enabled Or f.RadioButton2.Enabled Or f.RadioButton3.Enabled Or f.RadioButton4.Enabled)
        End Using
    End Sub
End Class
