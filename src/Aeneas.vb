Partial Public Class Aeneas
    Inherits System.Windows.Forms.Form

    Private avrupasayac As Integer
    Private ingilizceTerimler() As Object
    Private ingilizceAciklamalar() As Object
    Private turkceTerimler() As Object
    Private turkceAciklamalar() As Object
    Public dogruKonum As Object

    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents ProgressBar2 As System.Windows.Forms.ProgressBar
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents dogrukayip As System.Windows.Forms.Label
    Friend WithEvents LabelPuan As System.Windows.Forms.Label
    Friend WithEvents sure As System.Windows.Forms.Label
    Friend WithEvents soruno As System.Windows.Forms.Label
    Friend WithEvents LabelSoru As System.Windows.Forms.Label
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents rekor As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents kumsaatiresim As System.Windows.Forms.PictureBox
    Friend WithEvents merhabaavrupa As System.Windows.Forms.PictureBox
    Friend WithEvents tick As System.Windows.Forms.PictureBox
    Friend WithEvents tema As System.Windows.Forms.CheckBox
    Friend WithEvents aeneaslogoing As System.Windows.Forms.PictureBox
    Friend WithEvents aeneastrlogo As System.Windows.Forms.PictureBox
    Friend WithEvents tick4 As System.Windows.Forms.PictureBox
    Friend WithEvents Timer2 As System.Windows.Forms.Timer

    Private Sub Aeneas_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TerimYukle("ingilizce.txt", ingilizceTerimler, ingilizceAciklamalar, ComboBox1)
        TerimYukle("turkce.txt", turkceTerimler, turkceAciklamalar, ComboBox2)
    End Sub

    ' Each line of a term file is a term, a tab and its explanation.
    Private Sub TerimYukle(ByVal dosya As String, ByRef terimler() As Object, ByRef aciklamalar() As Object, ByVal kutu As System.Windows.Forms.ComboBox)
        Dim satirlar() As String = System.IO.File.ReadAllLines(System.IO.Path.Combine(My.Application.Info.DirectoryPath, dosya))
        ReDim terimler(satirlar.Length - 1)
        ReDim aciklamalar(satirlar.Length - 1)
        Dim oneriler As New System.Windows.Forms.AutoCompleteStringCollection
        For i As Integer = 0 To satirlar.Length - 1
            Dim parca() As String = Split(satirlar(i), vbTab)
            terimler(i) = parca(0)
            aciklamalar(i) = parca(1)
            oneriler.Add(parca(0))
        Next
        kutu.AutoCompleteCustomSource = oneriler
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ProgressBar1.Value = 0
        Dim say As Integer = 0
        Dim aranan As Object

        ' Dotless ı is folded to i, so input typed either way compares the same against
        ' ingilizceTerimler.
        aranan = Trim(Replace(LCase(ComboBox1.Text), "ı", "i"))

        ' say stops advancing at the first match, so afterwards it holds the match index and later
        ' passes only repeat the same assignment.
        For ac As Integer = 1 To ingilizceTerimler.Length
            If aranan = ingilizceTerimler(say) Then
                TextBox1.Text = ingilizceAciklamalar(say)
            Else
                say = say + 1

            End If
        Next
        If say = ingilizceTerimler.Length Then
            TextBox1.Text = "KAYIT BULUNAMADI!"
        End If

        ProgressBar1.Minimum = 0
        ProgressBar1.Maximum = 100
        ' Shows how far into the list the match sits: a match halfway down gives 50, and with no
        ' match say is ingilizceTerimler.Length and the bar reads 100.
        ProgressBar1.Value = (say / ingilizceTerimler.Length) * 100
    End Sub


    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.ComboBox1.Text = String.Empty
        Me.TextBox1.Text = String.Empty
        ProgressBar1.Value = 0
    End Sub
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        ProgressBar2.Value = 0
        Dim say As Integer = 0
        Dim aranan As String = Trim(LCase(ComboBox2.Text))

        ' Same scan as Button1 but over turkceTerimler and turkceAciklamalar. No ı folding is
        ' done here.
        For ac As Integer = 1 To turkceTerimler.Length
            If aranan = turkceTerimler(say) Then
                TextBox2.Text = turkceAciklamalar(say)
            Else
                say = say + 1

            End If

        Next
        If say = turkceTerimler.Length Then
            TextBox2.Text = "KAYIT BULUNAMADI!"
        End If

        ProgressBar2.Minimum = 0
        ProgressBar2.Maximum = 100
        ProgressBar2.Value = (say / turkceTerimler.Length) * 100

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Me.ComboBox2.Text = String.Empty
        Me.TextBox2.Text = String.Empty
        ProgressBar2.Value = 0
    End Sub
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Dim sayi1 As Integer
        Dim rastgeleatama1 As New Random 'yeni nesnemiz
        ' The upper bound is exclusive, so indices 2 to ingilizceTerimler.Length - 1 are drawn and
        ' entries 0 and 1 never appear.
        sayi1 = rastgeleatama1.Next(2, ingilizceTerimler.Length)
        Label1.Text = ingilizceTerimler(sayi1)

        If Label1.Text.Length > 55 Then
            Label1.Text = LSet(Label1.Text, 55) & "..."
        End If
        TextBox3.Text = ingilizceAciklamalar(sayi1)

    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Dim puanKatsayisi As Integer = 50
        Dim sayi1, b1, b2, b3, b4 As Integer

        LabelPuan.ForeColor = System.Drawing.Color.Red
        RadioButton1.Enabled = True
        RadioButton2.Enabled = True
        RadioButton3.Enabled = True
        RadioButton4.Enabled = True
        tick.Visible = False
        kumsaatiresim.Visible = False
        Timer1.Enabled = True
        Timer1.Interval = 1000
        soruno.ForeColor = System.Drawing.Color.Blue
        sure.ForeColor = System.Drawing.Color.Blue
        ' Each question gets 15 one-second ticks of Timer1.
        sure.Text = 15

        Dim rastgeleatama3 As New Random 'yeni nesnemiz
        ' The four rows are dealt as one of four fixed orders, so the correct answer does not stay
        ' in one place.
        Dim konumlar() As Integer = {40, 60, 80, 100}
        Dim cekilenKonum As Integer = konumlar(rastgeleatama3.Next(0, konumlar.Length))
        Dim konum1 As Object
        Dim konum3 As Object
        Dim konum4 As Object

        If cekilenKonum = 40 Then
            konum1 = 40
            ' dogruKonum always holds the row of RadioButton2, which carries the correct answer, and
            ' Timer1_Tick uses it to place the tick on timeout.
            dogruKonum = 60
            konum3 = 80
            konum4 = 100
        ElseIf cekilenKonum = 60 Then
            konum1 = 60
            dogruKonum = 100
            konum3 = 40
            konum4 = 80
        ElseIf cekilenKonum = 80 Then
            konum1 = 80
            dogruKonum = 40
            konum3 = 100
            konum4 = 60
        ElseIf cekilenKonum = 100 Then
            konum1 = 100
            dogruKonum = 80
            konum3 = 60
            konum4 = 40
        Else
            konum1 = 100
            dogruKonum = 80
            konum3 = 60
            konum4 = 40
        End If
        RadioButton1.Location = New Point(38, konum1)
        RadioButton2.Location = New Point(38, dogruKonum)
        RadioButton3.Location = New Point(38, konum3)
        RadioButton4.Location = New Point(38, konum4)

        ' On the first question the score starts at 1. Text comparisons and + here and below are
        ' numeric because the other operand is a number.
        If soruno.Text < 2 Then
            LabelPuan.Text = 1
        End If

        ' All picks come from one generator, as generators made in the same instant share a seed.
        ' Each distractor comes from a range with a higher lower bound. A clash with an earlier
        ' pick is redrawn once from a narrower range; one with the answer is drawn until it differs.
        sayi1 = rastgeleatama3.Next(2, ingilizceTerimler.Length)
        Randomize()
        b1 = rastgeleatama3.Next(100, ingilizceTerimler.Length)
        Do While b1 = sayi1
            b1 = rastgeleatama3.Next(100, ingilizceTerimler.Length)
        Loop
        b2 = rastgeleatama3.Next(200, ingilizceTerimler.Length)
        If b2 = b1 Then
            b2 = rastgeleatama3.Next(250, ingilizceTerimler.Length)
        End If
        b3 = rastgeleatama3.Next(300, ingilizceTerimler.Length)
        If b3 = b1 Then
            b3 = rastgeleatama3.Next(350, ingilizceTerimler.Length)
        End If
        If b3 = b2 Then
            b3 = rastgeleatama3.Next(360, ingilizceTerimler.Length)
        End If
        Do While b3 = sayi1
            b3 = rastgeleatama3.Next(300, ingilizceTerimler.Length)
        Loop
        b4 = rastgeleatama3.Next(400, ingilizceTerimler.Length)
        If b4 = b1 Then
            b4 = rastgeleatama3.Next(450, ingilizceTerimler.Length)
        End If
        If b4 = b2 Then
            b4 = rastgeleatama3.Next(475, ingilizceTerimler.Length)
        End If
        If b4 = b3 Then
            b4 = rastgeleatama3.Next(500, ingilizceTerimler.Length)
        End If
        Do While b4 = sayi1
            b4 = rastgeleatama3.Next(400, ingilizceTerimler.Length)
        Loop

        LabelSoru.Text = ingilizceTerimler(sayi1)
        If LabelSoru.Text.Length > 75 Then
            LabelSoru.Text = LSet(LabelSoru.Text, 75) & "..."
        End If

        RadioButton1.Text = ingilizceAciklamalar(b1)
        If RadioButton1.Text.Length > 90 Then
            RadioButton1.Text = LSet(RadioButton1.Text, 90) & "..."
        End If

        RadioButton2.Text = ingilizceAciklamalar(sayi1)
        If RadioButton2.Text.Length > 90 Then
            RadioButton2.Text = LSet(RadioButton2.Text, 90) & "..."
        End If

        RadioButton3.Text = ingilizceAciklamalar(b3)
        If RadioButton3.Text.Length > 90 Then
            RadioButton3.Text = LSet(RadioButton3.Text, 90) & "..."
        End If
        RadioButton4.Text = ingilizceAciklamalar(b4)
        If RadioButton4.Text.Length > 90 Then
            RadioButton4.Text = LSet(RadioButton4.Text, 90) & "..."
        End If


        ' The click grades the choice made on the previous question, after the next question is
        ' already drawn. A correct answer adds 50 times the new question number, so going from
        ' question 3 to 4 adds 200.
        If RadioButton2.Checked Then
            Timer2.Stop()
            soruno.Text = soruno.Text + 1
            LabelPuan.Text = LabelPuan.Text + (puanKatsayisi * soruno.Text)
            Timer2.Enabled = True
            Timer2.Interval = 1000
            Timer2.Start()
            tick4.Visible = True
            dogrukayip.ForeColor = System.Drawing.Color.Green
            dogrukayip.Text = "  Doğru!"
        Else
            LabelPuan.Text = 1
            soruno.Text = 1
            dogrukayip.ForeColor = System.Drawing.Color.Red
            dogrukayip.Text = "  Başla!"
            tick4.Visible = False
        End If

        ' With nothing picked, the next click takes the Else branch and resets the score and
        ' question count to 1.
        RadioButton1.Checked = False
        RadioButton2.Checked = False
        RadioButton3.Checked = False
        RadioButton4.Checked = False

        If LabelPuan.Text > 200201 Then
            rekor.ForeColor = System.Drawing.Color.Blue
            ' Both operands are strings here, so + concatenates rather than adds.
            rekor.Text = LabelPuan.Text + " Skorunuz AB-ALL grubuna gönderilmiştir!:)"
        End If
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        sure.Text = CInt(sure.Text) - 1
        ' The hourglass shows for the last five seconds, 5 down to 1.
        If sure.Text < 6 Then
            kumsaatiresim.Visible = True

        End If
        ' Time-out resets score and count to 1, marks the correct row, and disables the choices
        ' until Button6 enables them again.
        If sure.Text = 0 Then
            sure.Text = 0
            LabelPuan.Text = 1
            soruno.Text = 1
            dogrukayip.ForeColor = System.Drawing.Color.Red
            dogrukayip.Text = "Süre Bitti!"
            tick.Location = New Point(18, dogruKonum)
            tick.Visible = True
            Timer1.Enabled = False
            tick4.Visible = False
            kumsaatiresim.Visible = False
            RadioButton1.Checked = False
            RadioButton2.Checked = False
            RadioButton3.Checked = False
            RadioButton4.Checked = False
            RadioButton1.Enabled = False
            RadioButton2.Enabled = False

            RadioButton3.Enabled = False
            RadioButton4.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Hides the correct-answer mark on the first tick, about a second after Button6 shows it.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        tick4.Visible = False

    End Sub

    Private Sub tema_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tema.CheckedChanged
        If tema.Checked = False Then
            Me.TabPage1.BackgroundImage = Nothing
            TabPage2.BackgroundImage = Nothing
            Me.TabPage3.BackgroundImage = Nothing
            Me.TabPage5.BackgroundImage = Nothing
            Label1.ForeColor = System.Drawing.Color.DarkOrange
            Label8.ForeColor = System.Drawing.Color.Black
            Label9.ForeColor = System.Drawing.Color.Black
            aeneaslogoing.Visible = True
            aeneastrlogo.Visible = True
            BackColor = System.Drawing.Color.White
            TabPage1.BackColor = System.Drawing.Color.White
            TabPage2.BackColor = System.Drawing.Color.White
            TabPage3.BackColor = System.Drawing.Color.White
            TabPage4.BackColor = System.Drawing.Color.White
            TabPage5.BackColor = System.Drawing.Color.White
        End If
        If tema.Checked = True Then
            Me.TabPage1.BackgroundImage = My.Resources.abtsING
            Me.TabPage2.BackgroundImage = My.Resources.abtsTR
            Me.TabPage3.BackgroundImage = My.Resources.tr585
            Me.TabPage5.BackgroundImage = My.Resources.eu3
            Label1.ForeColor = System.Drawing.Color.White
            Label8.ForeColor = System.Drawing.Color.White
            Label9.ForeColor = System.Drawing.Color.White
            aeneaslogoing.Visible = False
            aeneastrlogo.Visible = False
            BackColor = System.Drawing.Color.White
            TabPage1.BackColor = System.Drawing.Color.Transparent
            TabPage2.BackColor = System.Drawing.Color.Transparent
            TabPage3.BackColor = System.Drawing.Color.Transparent
            ' TabPage4 stays white and gets no background image in either theme.
            TabPage4.BackColor = System.Drawing.Color.White
            TabPage5.BackColor = System.Drawing.Color.Transparent

        End If
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        avrupasayac = avrupasayac + 1

        ' merhabaavrupa appears on the 40th click and stays, since the counter is never reset.
        If avrupasayac > 39 Then
            merhabaavrupa.Visible = True
        End If


    End Sub
End Class
