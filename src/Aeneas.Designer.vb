Option Strict Off
Option Explicit On

Partial Public Class Aeneas
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Aeneas))
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.aeneaslogoing = New System.Windows.Forms.PictureBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.aeneastrlogo = New System.Windows.Forms.PictureBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.ProgressBar2 = New System.Windows.Forms.ProgressBar
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.Button5 = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.tick4 = New System.Windows.Forms.PictureBox
        Me.tick = New System.Windows.Forms.PictureBox
        Me.kumsaatiresim = New System.Windows.Forms.PictureBox
        Me.rekor = New System.Windows.Forms.Label
        Me.dogrukayip = New System.Windows.Forms.Label
        Me.LabelPuan = New System.Windows.Forms.Label
        Me.sure = New System.Windows.Forms.Label
        Me.soruno = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Button6 = New System.Windows.Forms.Button
        Me.LabelSoru = New System.Windows.Forms.Label
        Me.RadioButton4 = New System.Windows.Forms.RadioButton
        Me.RadioButton3 = New System.Windows.Forms.RadioButton
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox
        Me.TabPage6 = New System.Windows.Forms.TabPage
        Me.merhabaavrupa = New System.Windows.Forms.PictureBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Button7 = New System.Windows.Forms.Button
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.tema = New System.Windows.Forms.CheckBox
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.aeneaslogoing, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.aeneastrlogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        CType(Me.tick4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tick, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.kumsaatiresim, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        CType(Me.merhabaavrupa, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TabControl1.Location = New System.Drawing.Point(2, 2)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(593, 194)
        Me.TabControl1.TabIndex = 4
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.Transparent
        Me.TabPage1.BackgroundImage = My.Resources.Resources.abtsING
        Me.TabPage1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabPage1.Controls.Add(Me.aeneaslogoing)
        Me.TabPage1.Controls.Add(Me.Label8)
        Me.TabPage1.Controls.Add(Me.ProgressBar1)
        Me.TabPage1.Controls.Add(Me.ComboBox1)
        Me.TabPage1.Controls.Add(Me.TextBox1)
        Me.TabPage1.Controls.Add(Me.Button1)
        Me.TabPage1.Controls.Add(Me.Button2)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(585, 168)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "İngilizce >> Türkçe"
        '
        'aeneaslogoing
        '
        Me.aeneaslogoing.Image = My.Resources.Resources.aeneasenlogo4
        Me.aeneaslogoing.Location = New System.Drawing.Point(8, 128)
        Me.aeneaslogoing.Name = "aeneaslogoing"
        Me.aeneaslogoing.Size = New System.Drawing.Size(201, 40)
        Me.aeneaslogoing.TabIndex = 6
        Me.aeneaslogoing.TabStop = False
        Me.aeneaslogoing.Visible = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(325, 146)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(233, 16)
        Me.Label8.TabIndex = 5
        Me.Label8.Text = "A                    indeks                    Z"
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(326, 133)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(235, 10)
        Me.ProgressBar1.TabIndex = 4
        '
        'ComboBox1
        '
        Me.ComboBox1.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.ComboBox1.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.ComboBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.ComboBox1.ForeColor = System.Drawing.Color.Navy
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(21, 18)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(286, 23)
        Me.ComboBox1.TabIndex = 0
        Me.ComboBox1.Text = "İngilizce Terim Girin"
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(326, 50)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(235, 77)
        Me.TextBox1.TabIndex = 3
        Me.TextBox1.Text = "Türkçe Açıklaması"
        '
        'Button1
        '
        Me.Button1.BackgroundImage = CType(resources.GetObject("Button1.BackgroundImage"), System.Drawing.Image)
        Me.Button1.Location = New System.Drawing.Point(325, 17)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(77, 25)
        Me.Button1.TabIndex = 1
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.BackgroundImage = CType(resources.GetObject("Button2.BackgroundImage"), System.Drawing.Image)
        Me.Button2.Location = New System.Drawing.Point(404, 17)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(159, 25)
        Me.Button2.TabIndex = 2
        Me.Button2.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.BackgroundImage = My.Resources.Resources.abtsTR
        Me.TabPage2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabPage2.Controls.Add(Me.aeneastrlogo)
        Me.TabPage2.Controls.Add(Me.Label9)
        Me.TabPage2.Controls.Add(Me.ProgressBar2)
        Me.TabPage2.Controls.Add(Me.TextBox2)
        Me.TabPage2.Controls.Add(Me.Button4)
        Me.TabPage2.Controls.Add(Me.Button3)
        Me.TabPage2.Controls.Add(Me.ComboBox2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(585, 168)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Türkçe >> İngilizce"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'aeneastrlogo
        '
        Me.aeneastrlogo.Image = My.Resources.Resources.aeneastrlogo4
        Me.aeneastrlogo.Location = New System.Drawing.Point(8, 128)
        Me.aeneastrlogo.Name = "aeneastrlogo"
        Me.aeneastrlogo.Size = New System.Drawing.Size(204, 40)
        Me.aeneastrlogo.TabIndex = 6
        Me.aeneastrlogo.TabStop = False
        Me.aeneastrlogo.Visible = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(325, 146)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(233, 16)
        Me.Label9.TabIndex = 5
        Me.Label9.Text = "A                    indeks                    Z"
        '
        'ProgressBar2
        '
        Me.ProgressBar2.Location = New System.Drawing.Point(326, 133)
        Me.ProgressBar2.Name = "ProgressBar2"
        Me.ProgressBar2.Size = New System.Drawing.Size(235, 10)
        Me.ProgressBar2.TabIndex = 4
        '
        'TextBox2
        '
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(326, 50)
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(235, 77)
        Me.TextBox2.TabIndex = 3
        Me.TextBox2.Text = "İngilizce Açıklaması"
        '
        'Button4
        '
        Me.Button4.BackgroundImage = CType(resources.GetObject("Button4.BackgroundImage"), System.Drawing.Image)
        Me.Button4.Location = New System.Drawing.Point(404, 17)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(159, 25)
        Me.Button4.TabIndex = 2
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.BackgroundImage = CType(resources.GetObject("Button3.BackgroundImage"), System.Drawing.Image)
        Me.Button3.Location = New System.Drawing.Point(325, 17)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(77, 25)
        Me.Button3.TabIndex = 1
        Me.Button3.UseVisualStyleBackColor = True
        '
        'ComboBox2
        '
        Me.ComboBox2.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.ComboBox2.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.ComboBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.ComboBox2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(21, 18)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(286, 23)
        Me.ComboBox2.TabIndex = 0
        Me.ComboBox2.Text = "Türkçe Terim Girin"
        '
        'TabPage3
        '
        Me.TabPage3.BackgroundImage = My.Resources.Resources.tr585
        Me.TabPage3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabPage3.Controls.Add(Me.Button5)
        Me.TabPage3.Controls.Add(Me.Label1)
        Me.TabPage3.Controls.Add(Me.TextBox3)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(585, 168)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Rastgele Terim"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(210, 124)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(165, 23)
        Me.Button5.TabIndex = 2
        Me.Button5.Text = "Rastgele Terim Getir!"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(117, 25)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(48, 16)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Terim"
        '
        'TextBox3
        '
        Me.TextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.TextBox3.Location = New System.Drawing.Point(123, 46)
        Me.TextBox3.Multiline = True
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(341, 71)
        Me.TextBox3.TabIndex = 0
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.Color.White
        Me.TabPage4.Controls.Add(Me.tick4)
        Me.TabPage4.Controls.Add(Me.tick)
        Me.TabPage4.Controls.Add(Me.kumsaatiresim)
        Me.TabPage4.Controls.Add(Me.rekor)
        Me.TabPage4.Controls.Add(Me.dogrukayip)
        Me.TabPage4.Controls.Add(Me.LabelPuan)
        Me.TabPage4.Controls.Add(Me.sure)
        Me.TabPage4.Controls.Add(Me.soruno)
        Me.TabPage4.Controls.Add(Me.Label6)
        Me.TabPage4.Controls.Add(Me.Label5)
        Me.TabPage4.Controls.Add(Me.Label4)
        Me.TabPage4.Controls.Add(Me.Label3)
        Me.TabPage4.Controls.Add(Me.Button6)
        Me.TabPage4.Controls.Add(Me.LabelSoru)
        Me.TabPage4.Controls.Add(Me.RadioButton4)
        Me.TabPage4.Controls.Add(Me.RadioButton3)
        Me.TabPage4.Controls.Add(Me.RadioButton2)
        Me.TabPage4.Controls.Add(Me.RadioButton1)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(585, 168)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Terim BİL!"
        '
        'tick4
        '
        Me.tick4.Image = My.Resources.Resources.tick7
        Me.tick4.Location = New System.Drawing.Point(449, 127)
        Me.tick4.Name = "tick4"
        Me.tick4.Size = New System.Drawing.Size(36, 28)
        Me.tick4.TabIndex = 17
        Me.tick4.TabStop = False
        Me.tick4.Visible = False
        '
        'tick
        '
        Me.tick.Image = CType(resources.GetObject("tick.Image"), System.Drawing.Image)
        Me.tick.Location = New System.Drawing.Point(14, 40)
        Me.tick.Name = "tick"
        Me.tick.Size = New System.Drawing.Size(18, 17)
        Me.tick.TabIndex = 16
        Me.tick.TabStop = False
        Me.tick.Visible = False
        '
        'kumsaatiresim
        '
        Me.kumsaatiresim.Image = CType(resources.GetObject("kumsaatiresim.Image"), System.Drawing.Image)
        Me.kumsaatiresim.Location = New System.Drawing.Point(93, 124)
        Me.kumsaatiresim.Name = "kumsaatiresim"
        Me.kumsaatiresim.Size = New System.Drawing.Size(33, 27)
        Me.kumsaatiresim.TabIndex = 15
        Me.kumsaatiresim.TabStop = False
        Me.kumsaatiresim.Visible = False
        '
        'rekor
        '
        Me.rekor.AutoSize = True
        Me.rekor.Location = New System.Drawing.Point(180, 141)
        Me.rekor.Name = "rekor"
        Me.rekor.Size = New System.Drawing.Size(46, 13)
        Me.rekor.TabIndex = 14
        Me.rekor.Text = "200.201"
        '
        'dogrukayip
        '
        Me.dogrukayip.AutoSize = True
        Me.dogrukayip.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.dogrukayip.Location = New System.Drawing.Point(494, 118)
        Me.dogrukayip.Name = "dogrukayip"
        Me.dogrukayip.Size = New System.Drawing.Size(47, 18)
        Me.dogrukayip.TabIndex = 13
        Me.dogrukayip.Text = "      ?"
        '
        'LabelPuan
        '
        Me.LabelPuan.AutoSize = True
        Me.LabelPuan.Location = New System.Drawing.Point(181, 127)
        Me.LabelPuan.Name = "LabelPuan"
        Me.LabelPuan.Size = New System.Drawing.Size(13, 13)
        Me.LabelPuan.TabIndex = 12
        Me.LabelPuan.Text = "0"
        '
        'sure
        '
        Me.sure.AutoSize = True
        Me.sure.Location = New System.Drawing.Point(73, 141)
        Me.sure.Name = "sure"
        Me.sure.Size = New System.Drawing.Size(19, 13)
        Me.sure.TabIndex = 11
        Me.sure.Text = "15"
        '
        'soruno
        '
        Me.soruno.AutoSize = True
        Me.soruno.Location = New System.Drawing.Point(74, 127)
        Me.soruno.Name = "soruno"
        Me.soruno.Size = New System.Drawing.Size(19, 13)
        Me.soruno.TabIndex = 10
        Me.soruno.Text = "00"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(136, 141)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(48, 13)
        Me.Label6.TabIndex = 9
        Me.Label6.Text = "REKOR:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(145, 127)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(40, 13)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "PUAN:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(33, 141)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(40, 13)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "SÜRE:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(33, 127)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(41, 13)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "SORU:"
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(491, 138)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(89, 23)
        Me.Button6.TabIndex = 5
        Me.Button6.Text = "Başla / Devam"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'LabelSoru
        '
        Me.LabelSoru.AutoSize = True
        Me.LabelSoru.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.LabelSoru.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelSoru.Location = New System.Drawing.Point(26, 12)
        Me.LabelSoru.Name = "LabelSoru"
        Me.LabelSoru.Size = New System.Drawing.Size(40, 16)
        Me.LabelSoru.TabIndex = 4
        Me.LabelSoru.Text = "Soru"
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.RadioButton4.Enabled = False
        Me.RadioButton4.Location = New System.Drawing.Point(38, 100)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(77, 17)
        Me.RadioButton4.TabIndex = 3
        Me.RadioButton4.Text = "Seçenek 4"
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.RadioButton3.Enabled = False
        Me.RadioButton3.Location = New System.Drawing.Point(38, 80)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(77, 17)
        Me.RadioButton3.TabIndex = 2
        Me.RadioButton3.Text = "Seçenek 3"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.RadioButton2.Enabled = False
        Me.RadioButton2.Location = New System.Drawing.Point(38, 60)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(77, 17)
        Me.RadioButton2.TabIndex = 1
        Me.RadioButton2.Text = "Seçenek 2"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.RadioButton1.Enabled = False
        Me.RadioButton1.Location = New System.Drawing.Point(38, 40)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(77, 17)
        Me.RadioButton1.TabIndex = 0
        Me.RadioButton1.Text = "Seçenek 1"
        Me.RadioButton1.UseVisualStyleBackColor = False
        '
        'TabPage5
        '
        Me.TabPage5.BackgroundImage = My.Resources.Resources.eu3
        Me.TabPage5.Controls.Add(Me.RichTextBox1)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(585, 168)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Bilgi"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'RichTextBox1
        '
        Me.RichTextBox1.BackColor = System.Drawing.Color.White
        Me.RichTextBox1.Location = New System.Drawing.Point(68, 39)
        Me.RichTextBox1.MaximumSize = New System.Drawing.Size(445, 94)
        Me.RichTextBox1.MinimumSize = New System.Drawing.Size(450, 92)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.ReadOnly = True
        Me.RichTextBox1.Size = New System.Drawing.Size(450, 92)
        Me.RichTextBox1.TabIndex = 0
        Me.RichTextBox1.Text = resources.GetString("RichTextBox1.Text")
        '
        'TabPage6
        '
        Me.TabPage6.BackColor = System.Drawing.Color.White
        Me.TabPage6.Controls.Add(Me.merhabaavrupa)
        Me.TabPage6.Controls.Add(Me.Label7)
        Me.TabPage6.Controls.Add(Me.Label2)
        Me.TabPage6.Controls.Add(Me.Button7)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(585, 168)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "Yardım"
        '
        'merhabaavrupa
        '
        Me.merhabaavrupa.Image = CType(resources.GetObject("merhabaavrupa.Image"), System.Drawing.Image)
        Me.merhabaavrupa.Location = New System.Drawing.Point(402, 35)
        Me.merhabaavrupa.Name = "merhabaavrupa"
        Me.merhabaavrupa.Size = New System.Drawing.Size(121, 101)
        Me.merhabaavrupa.TabIndex = 3
        Me.merhabaavrupa.TabStop = False
        Me.merhabaavrupa.Visible = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(200, 99)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(172, 65)
        Me.Label7.TabIndex = 2
        Me.Label7.Text = "   Geliştirme ve Hata Bildirimleri için:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "               Mehmet Örnek" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "               destek@contact.example" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "             " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         2012"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(215, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(151, 39)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "           Aeneas Versiyon" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                 2.3.5.46" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(NET Framework Versiyon 3.5)" & ""
        '
        'Button7
        '
        Me.Button7.Image = CType(resources.GetObject("Button7.Image"), System.Drawing.Image)
        Me.Button7.Location = New System.Drawing.Point(263, 51)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(48, 45)
        Me.Button7.TabIndex = 0
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'tema
        '
        Me.tema.AutoSize = True
        Me.tema.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.tema.Checked = True
        Me.tema.CheckState = System.Windows.Forms.CheckState.Checked
        Me.tema.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.tema.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tema.Location = New System.Drawing.Point(440, 5)
        Me.tema.Name = "tema"
        Me.tema.Size = New System.Drawing.Size(95, 17)
        Me.tema.TabIndex = 17
        Me.tema.Text = "AB Teması  "
        Me.tema.UseVisualStyleBackColor = True
        '
        'Timer2
        '
        Me.Timer2.Interval = 1000
        '
        'Aeneas
        '
        Me.AcceptButton = Me.Button1
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(596, 198)
        Me.Controls.Add(Me.tema)
        Me.Controls.Add(Me.TabControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(612, 236)
        Me.MinimumSize = New System.Drawing.Size(612, 236)
        Me.Name = "Aeneas"
        Me.Text = "Aeneas II"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.aeneaslogoing, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.aeneastrlogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        CType(Me.tick4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tick, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.kumsaatiresim, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        CType(Me.merhabaavrupa, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

#End Region

End Class
