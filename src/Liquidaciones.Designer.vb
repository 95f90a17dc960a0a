<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Liquidaciones

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.TextBox20 = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.TextBox43 = New System.Windows.Forms.TextBox()
        Me.TextBox44 = New System.Windows.Forms.TextBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.TextBox57 = New System.Windows.Forms.TextBox()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.NumericUpDown2 = New System.Windows.Forms.NumericUpDown()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.TextBox16 = New System.Windows.Forms.TextBox()
        Me.TextBox17 = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.TextBox37 = New System.Windows.Forms.TextBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.TextBox35 = New System.Windows.Forms.TextBox()
        Me.TextBox38 = New System.Windows.Forms.TextBox()
        Me.TextBox39 = New System.Windows.Forms.TextBox()
        Me.TextBox41 = New System.Windows.Forms.TextBox()
        Me.TextBox40 = New System.Windows.Forms.TextBox()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.TextBox47 = New System.Windows.Forms.TextBox()
        Me.TextBox48 = New System.Windows.Forms.TextBox()
        Me.TextBox49 = New System.Windows.Forms.TextBox()
        Me.TextBox50 = New System.Windows.Forms.TextBox()
        Me.TextBox24 = New System.Windows.Forms.TextBox()
        Me.TextBox25 = New System.Windows.Forms.TextBox()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.TextBox53 = New System.Windows.Forms.TextBox()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.TextBox54 = New System.Windows.Forms.TextBox()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.TextBox58 = New System.Windows.Forms.TextBox()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.TextBox55 = New System.Windows.Forms.TextBox()
        Me.TextBox56 = New System.Windows.Forms.TextBox()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.TextBox62 = New System.Windows.Forms.TextBox()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.GroupBox16 = New System.Windows.Forms.GroupBox()
        Me.TextBox59 = New System.Windows.Forms.TextBox()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.GroupBox17 = New System.Windows.Forms.GroupBox()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.TextBox42 = New System.Windows.Forms.TextBox()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.GroupBox18 = New System.Windows.Forms.GroupBox()
        Me.TextBox46 = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.TextBox52 = New System.Windows.Forms.TextBox()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.TextBox51 = New System.Windows.Forms.TextBox()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.GroupBox19 = New System.Windows.Forms.GroupBox()
        Me.TextBox60 = New System.Windows.Forms.TextBox()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.Location = New System.Drawing.Point(12, 12)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(320, 21)
        '
        'ComboBox2
        '
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12"})
        Me.ComboBox2.Location = New System.Drawing.Point(340, 12)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(50, 21)
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Location = New System.Drawing.Point(12, 42)
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(100, 20)
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(120, 42)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(100, 20)
        Me.TextBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(228, 42)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(100, 20)
        Me.TextBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(336, 42)
        Me.Label10.Name = "Label10"
        Me.Label10.AutoSize = False
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.Size = New System.Drawing.Size(100, 20)
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(444, 42)
        Me.Label11.Name = "Label11"
        Me.Label11.AutoSize = False
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label11.Size = New System.Drawing.Size(100, 20)
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(552, 42)
        Me.Label12.Name = "Label12"
        Me.Label12.AutoSize = False
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label12.Size = New System.Drawing.Size(100, 20)
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(660, 42)
        Me.Label17.Name = "Label17"
        Me.Label17.AutoSize = False
        Me.Label17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label17.Size = New System.Drawing.Size(100, 20)
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox20
        '
        Me.TextBox20.Location = New System.Drawing.Point(768, 42)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(100, 20)
        Me.TextBox20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(12, 68)
        Me.Label36.Name = "Label36"
        Me.Label36.AutoSize = False
        Me.Label36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label36.Size = New System.Drawing.Size(100, 20)
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label38
        '
        Me.Label38.Location = New System.Drawing.Point(120, 68)
        Me.Label38.Name = "Label38"
        Me.Label38.AutoSize = False
        Me.Label38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label38.Size = New System.Drawing.Size(100, 20)
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox43
        '
        Me.TextBox43.Location = New System.Drawing.Point(228, 68)
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New System.Drawing.Size(100, 20)
        Me.TextBox43.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox44
        '
        Me.TextBox44.Location = New System.Drawing.Point(336, 68)
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New System.Drawing.Size(100, 20)
        Me.TextBox44.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label57
        '
        Me.Label57.Location = New System.Drawing.Point(444, 68)
        Me.Label57.Name = "Label57"
        Me.Label57.AutoSize = False
        Me.Label57.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label57.Size = New System.Drawing.Size(100, 20)
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox57
        '
        Me.TextBox57.Location = New System.Drawing.Point(552, 68)
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.Size = New System.Drawing.Size(100, 20)
        Me.TextBox57.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label76
        '
        Me.Label76.Location = New System.Drawing.Point(660, 68)
        Me.Label76.Name = "Label76"
        Me.Label76.AutoSize = False
        Me.Label76.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label76.Size = New System.Drawing.Size(100, 20)
        Me.Label76.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(768, 68)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(100, 20)
        Me.TextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(12, 94)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(100, 20)
        Me.TextBox8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox13
        '
        Me.TextBox13.Location = New System.Drawing.Point(120, 94)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(100, 20)
        Me.TextBox13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox14
        '
        Me.TextBox14.Location = New System.Drawing.Point(228, 94)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(100, 20)
        Me.TextBox14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox15
        '
        Me.TextBox15.Location = New System.Drawing.Point(336, 94)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(100, 20)
        Me.TextBox15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(444, 94)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(100, 20)
        Me.TextBox9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NumericUpDown2
        '
        Me.NumericUpDown2.Location = New System.Drawing.Point(552, 94)
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.NumericUpDown2.Size = New System.Drawing.Size(100, 20)
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(660, 94)
        Me.Label28.Name = "Label28"
        Me.Label28.AutoSize = False
        Me.Label28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label28.Size = New System.Drawing.Size(100, 20)
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(768, 94)
        Me.Label24.Name = "Label24"
        Me.Label24.AutoSize = False
        Me.Label24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label24.Size = New System.Drawing.Size(100, 20)
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox16
        '
        Me.TextBox16.Location = New System.Drawing.Point(12, 120)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(100, 20)
        Me.TextBox16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox17
        '
        Me.TextBox17.Location = New System.Drawing.Point(120, 120)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(100, 20)
        Me.TextBox17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(228, 120)
        Me.Label32.Name = "Label32"
        Me.Label32.AutoSize = False
        Me.Label32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label32.Size = New System.Drawing.Size(100, 20)
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox37
        '
        Me.TextBox37.Location = New System.Drawing.Point(336, 120)
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New System.Drawing.Size(100, 20)
        Me.TextBox37.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label49
        '
        Me.Label49.Location = New System.Drawing.Point(444, 120)
        Me.Label49.Name = "Label49"
        Me.Label49.AutoSize = False
        Me.Label49.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label49.Size = New System.Drawing.Size(100, 20)
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox35
        '
        Me.TextBox35.Location = New System.Drawing.Point(552, 120)
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New System.Drawing.Size(100, 20)
        Me.TextBox35.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox38
        '
        Me.TextBox38.Location = New System.Drawing.Point(660, 120)
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New System.Drawing.Size(100, 20)
        Me.TextBox38.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox39
        '
        Me.TextBox39.Location = New System.Drawing.Point(768, 120)
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New System.Drawing.Size(100, 20)
        Me.TextBox39.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox41
        '
        Me.TextBox41.Location = New System.Drawing.Point(12, 146)
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New System.Drawing.Size(100, 20)
        Me.TextBox41.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox40
        '
        Me.TextBox40.Location = New System.Drawing.Point(120, 146)
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New System.Drawing.Size(100, 20)
        Me.TextBox40.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label64
        '
        Me.Label64.Location = New System.Drawing.Point(228, 146)
        Me.Label64.Name = "Label64"
        Me.Label64.AutoSize = False
        Me.Label64.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label64.Size = New System.Drawing.Size(100, 20)
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox47
        '
        Me.TextBox47.Location = New System.Drawing.Point(336, 146)
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New System.Drawing.Size(100, 20)
        Me.TextBox47.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox48
        '
        Me.TextBox48.Location = New System.Drawing.Point(444, 146)
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Size = New System.Drawing.Size(100, 20)
        Me.TextBox48.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox49
        '
        Me.TextBox49.Location = New System.Drawing.Point(552, 146)
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.Size = New System.Drawing.Size(100, 20)
        Me.TextBox49.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox50
        '
        Me.TextBox50.Location = New System.Drawing.Point(660, 146)
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Size = New System.Drawing.Size(100, 20)
        Me.TextBox50.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox24
        '
        Me.TextBox24.Location = New System.Drawing.Point(768, 146)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(100, 20)
        Me.TextBox24.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox25
        '
        Me.TextBox25.Location = New System.Drawing.Point(12, 172)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(100, 20)
        Me.TextBox25.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox13
        '
        Me.GroupBox13.Location = New System.Drawing.Point(12, 206)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Text = "Otros Descuentos"
        Me.GroupBox13.Size = New System.Drawing.Size(216, 180)
        '
        'Label71
        '
        Me.Label71.Location = New System.Drawing.Point(6, 20)
        Me.Label71.Name = "Label71"
        Me.Label71.AutoSize = False
        Me.Label71.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label71.Size = New System.Drawing.Size(100, 20)
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.GroupBox13.Controls.Add(Me.Label71)
        '
        'TextBox53
        '
        Me.TextBox53.Location = New System.Drawing.Point(112, 20)
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.Size = New System.Drawing.Size(100, 20)
        Me.TextBox53.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.GroupBox13.Controls.Add(Me.TextBox53)
        '
        'Label72
        '
        Me.Label72.Location = New System.Drawing.Point(6, 46)
        Me.Label72.Name = "Label72"
        Me.Label72.AutoSize = False
        Me.Label72.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label72.Size = New System.Drawing.Size(100, 20)
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.GroupBox13.Controls.Add(Me.Label72)
        '
        'TextBox54
        '
        Me.TextBox54.Location = New System.Drawing.Point(112, 46)
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.Size = New System.Drawing.Size(100, 20)
        Me.TextBox54.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.GroupBox13.Controls.Add(Me.TextBox54)
        '
        'Label73
        '
        Me.Label73.Location = New System.Drawing.Point(6, 72)
        Me.Label73.Name = "Label73"
        Me.Label73.AutoSize = False
        Me.Label73.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label73.Size = New System.Drawing.Size(100, 20)
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.GroupBox13.Controls.Add(Me.Label73)
        '
        'Label74
        '
        Me.Label74.Location = New System.Drawing.Point(112, 72)
        Me.Label74.Name = "Label74"
        Me.Label74.AutoSize = False
        Me.Label74.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label74.Size = New System.Drawing.Size(100, 20)
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.GroupBox13.Controls.Add(Me.Label74)
        '
        'Label75
        '
        Me.Label75.Location = New System.Drawing.Point(6, 98)
        Me.Label75.Name = "Label75"
        Me.Label75.AutoSize = False
        Me.Label75.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label75.Size = New System.Drawing.Size(100, 20)
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.GroupBox13.Controls.Add(Me.Label75)
        '
        'TextBox58
        '
        Me.TextBox58.Location = New System.Drawing.Point(112, 98)
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.Size = New System.Drawing.Size(100, 20)
        Me.TextBox58.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.GroupBox13.Controls.Add(Me.TextBox58)
        '
        'Label77
        '
        Me.Label77.Location = New System.Drawing.Point(6, 124)
        Me.Label77.Name = "Label77"
        Me.Label77.AutoSize = False
        Me.Label77.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label77.Size = New System.Drawing.Size(100, 20)
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.GroupBox13.Controls.Add(Me.Label77)
        '
        'TextBox55
        '
        Me.TextBox55.Location = New System.Drawing.Point(112, 124)
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.Size = New System.Drawing.Size(100, 20)
        Me.TextBox55.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.GroupBox13.Controls.Add(Me.TextBox55)
        '
        'TextBox56
        '
        Me.TextBox56.Location = New System.Drawing.Point(6, 150)
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.Size = New System.Drawing.Size(100, 20)
        Me.TextBox56.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.GroupBox13.Controls.Add(Me.TextBox56)
        '
        'GroupBox14
        '
        Me.GroupBox14.Location = New System.Drawing.Point(232, 206)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Text = "Total Imponible"
        Me.GroupBox14.Size = New System.Drawing.Size(216, 76)
        '
        'TextBox62
        '
        Me.TextBox62.Location = New System.Drawing.Point(6, 20)
        Me.TextBox62.Name = "TextBox62"
        Me.TextBox62.Size = New System.Drawing.Size(100, 20)
        Me.TextBox62.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.GroupBox14.Controls.Add(Me.TextBox62)
        '
        'Label78
        '
        Me.Label78.Location = New System.Drawing.Point(112, 20)
        Me.Label78.Name = "Label78"
        Me.Label78.AutoSize = False
        Me.Label78.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label78.Size = New System.Drawing.Size(100, 20)
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.GroupBox14.Controls.Add(Me.Label78)
        '
        'Label79
        '
        Me.Label79.Location = New System.Drawing.Point(6, 46)
        Me.Label79.Name = "Label79"
        Me.Label79.AutoSize = False
        Me.Label79.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label79.Size = New System.Drawing.Size(100, 20)
        Me.Label79.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.GroupBox14.Controls.Add(Me.Label79)
        '
        'GroupBox16
        '
        Me.GroupBox16.Location = New System.Drawing.Point(452, 206)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Text = "Totales"
        Me.GroupBox16.Size = New System.Drawing.Size(216, 180)
        '
        'TextBox59
        '
        Me.TextBox59.Location = New System.Drawing.Point(6, 20)
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.Size = New System.Drawing.Size(100, 20)
        Me.TextBox59.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.GroupBox16.Controls.Add(Me.TextBox59)
        '
        'Label80
        '
        Me.Label80.Location = New System.Drawing.Point(112, 20)
        Me.Label80.Name = "Label80"
        Me.Label80.AutoSize = False
        Me.Label80.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label80.Size = New System.Drawing.Size(100, 20)
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.GroupBox16.Controls.Add(Me.Label80)
        '
        'Label58
        '
        Me.Label58.Location = New System.Drawing.Point(6, 46)
        Me.Label58.Name = "Label58"
        Me.Label58.AutoSize = False
        Me.Label58.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label58.Size = New System.Drawing.Size(100, 20)
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.GroupBox16.Controls.Add(Me.Label58)
        '
        'Label81
        '
        Me.Label81.Location = New System.Drawing.Point(112, 46)
        Me.Label81.Name = "Label81"
        Me.Label81.AutoSize = False
        Me.Label81.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label81.Size = New System.Drawing.Size(100, 20)
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.GroupBox16.Controls.Add(Me.Label81)
        '
        'Label63
        '
        Me.Label63.Location = New System.Drawing.Point(6, 72)
        Me.Label63.Name = "Label63"
        Me.Label63.AutoSize = False
        Me.Label63.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label63.Size = New System.Drawing.Size(100, 20)
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.GroupBox16.Controls.Add(Me.Label63)
        '
        'Label62
        '
        Me.Label62.Location = New System.Drawing.Point(112, 72)
        Me.Label62.Name = "Label62"
        Me.Label62.AutoSize = False
        Me.Label62.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label62.Size = New System.Drawing.Size(100, 20)
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.GroupBox16.Controls.Add(Me.Label62)
        '
        'Label83
        '
        Me.Label83.Location = New System.Drawing.Point(6, 98)
        Me.Label83.Name = "Label83"
        Me.Label83.AutoSize = False
        Me.Label83.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label83.Size = New System.Drawing.Size(100, 20)
        Me.Label83.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.GroupBox16.Controls.Add(Me.Label83)
        '
        'Label82
        '
        Me.Label82.Location = New System.Drawing.Point(112, 98)
        Me.Label82.Name = "Label82"
        Me.Label82.AutoSize = False
        Me.Label82.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label82.Size = New System.Drawing.Size(100, 20)
        Me.Label82.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.GroupBox16.Controls.Add(Me.Label82)
        '
        'Label84
        '
        Me.Label84.Location = New System.Drawing.Point(6, 124)
        Me.Label84.Name = "Label84"
        Me.Label84.AutoSize = False
        Me.Label84.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label84.Size = New System.Drawing.Size(100, 20)
        Me.Label84.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.GroupBox16.Controls.Add(Me.Label84)
        '
        'Label85
        '
        Me.Label85.Location = New System.Drawing.Point(112, 124)
        Me.Label85.Name = "Label85"
        Me.Label85.AutoSize = False
        Me.Label85.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label85.Size = New System.Drawing.Size(100, 20)
        Me.Label85.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.GroupBox16.Controls.Add(Me.Label85)
        '
        'Label86
        '
        Me.Label86.Location = New System.Drawing.Point(6, 150)
        Me.Label86.Name = "Label86"
        Me.Label86.AutoSize = False
        Me.Label86.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label86.Size = New System.Drawing.Size(100, 20)
        Me.Label86.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.GroupBox16.Controls.Add(Me.Label86)
        '
        'GroupBox17
        '
        Me.GroupBox17.Location = New System.Drawing.Point(672, 206)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Text = "Seguro de Cesantía"
        Me.GroupBox17.Size = New System.Drawing.Size(216, 76)
        '
        'Label69
        '
        Me.Label69.Location = New System.Drawing.Point(6, 20)
        Me.Label69.Name = "Label69"
        Me.Label69.AutoSize = False
        Me.Label69.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label69.Size = New System.Drawing.Size(100, 20)
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.GroupBox17.Controls.Add(Me.Label69)
        '
        'TextBox42
        '
        Me.TextBox42.Location = New System.Drawing.Point(112, 20)
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New System.Drawing.Size(100, 20)
        Me.TextBox42.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.GroupBox17.Controls.Add(Me.TextBox42)
        '
        'Label70
        '
        Me.Label70.Location = New System.Drawing.Point(6, 46)
        Me.Label70.Name = "Label70"
        Me.Label70.AutoSize = False
        Me.Label70.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label70.Size = New System.Drawing.Size(100, 20)
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.GroupBox17.Controls.Add(Me.Label70)
        '
        'GroupBox18
        '
        Me.GroupBox18.Location = New System.Drawing.Point(12, 466)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Text = "Líquido a Pagar"
        Me.GroupBox18.Size = New System.Drawing.Size(216, 154)
        '
        'TextBox46
        '
        Me.TextBox46.Location = New System.Drawing.Point(6, 20)
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Size = New System.Drawing.Size(100, 20)
        Me.TextBox46.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.GroupBox18.Controls.Add(Me.TextBox46)
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(112, 20)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(100, 26)
        Me.Button2.Text = "Calcular"
        Me.GroupBox18.Controls.Add(Me.Button2)
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(6, 46)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(100, 26)
        Me.Button3.Text = "Grabar"
        Me.GroupBox18.Controls.Add(Me.Button3)
        '
        'Label87
        '
        Me.Label87.Location = New System.Drawing.Point(112, 46)
        Me.Label87.Name = "Label87"
        Me.Label87.AutoSize = False
        Me.Label87.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label87.Size = New System.Drawing.Size(100, 20)
        Me.Label87.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.GroupBox18.Controls.Add(Me.Label87)
        '
        'TextBox52
        '
        Me.TextBox52.Location = New System.Drawing.Point(6, 72)
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Size = New System.Drawing.Size(100, 20)
        Me.TextBox52.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.GroupBox18.Controls.Add(Me.TextBox52)
        '
        'Label89
        '
        Me.Label89.Location = New System.Drawing.Point(112, 72)
        Me.Label89.Name = "Label89"
        Me.Label89.AutoSize = False
        Me.Label89.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label89.Size = New System.Drawing.Size(100, 20)
        Me.Label89.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.GroupBox18.Controls.Add(Me.Label89)
        '
        'TextBox51
        '
        Me.TextBox51.Location = New System.Drawing.Point(6, 98)
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Size = New System.Drawing.Size(100, 20)
        Me.TextBox51.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.GroupBox18.Controls.Add(Me.TextBox51)
        '
        'Label88
        '
        Me.Label88.Location = New System.Drawing.Point(112, 98)
        Me.Label88.Name = "Label88"
        Me.Label88.AutoSize = False
        Me.Label88.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label88.Size = New System.Drawing.Size(100, 20)
        Me.Label88.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.GroupBox18.Controls.Add(Me.Label88)
        '
        'Label90
        '
        Me.Label90.Location = New System.Drawing.Point(6, 124)
        Me.Label90.Name = "Label90"
        Me.Label90.AutoSize = False
        Me.Label90.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label90.Size = New System.Drawing.Size(100, 20)
        Me.Label90.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.GroupBox18.Controls.Add(Me.Label90)
        '
        'Label91
        '
        Me.Label91.Location = New System.Drawing.Point(112, 124)
        Me.Label91.Name = "Label91"
        Me.Label91.AutoSize = False
        Me.Label91.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label91.Size = New System.Drawing.Size(100, 20)
        Me.Label91.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.GroupBox18.Controls.Add(Me.Label91)
        '
        'GroupBox19
        '
        Me.GroupBox19.Location = New System.Drawing.Point(232, 466)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Text = "Total Descuentos"
        Me.GroupBox19.Size = New System.Drawing.Size(216, 76)
        '
        'TextBox60
        '
        Me.TextBox60.Location = New System.Drawing.Point(6, 20)
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.Size = New System.Drawing.Size(100, 20)
        Me.TextBox60.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.GroupBox19.Controls.Add(Me.TextBox60)
        '
        'Label92
        '
        Me.Label92.Location = New System.Drawing.Point(112, 20)
        Me.Label92.Name = "Label92"
        Me.Label92.AutoSize = False
        Me.Label92.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label92.Size = New System.Drawing.Size(100, 20)
        Me.Label92.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.GroupBox19.Controls.Add(Me.Label92)
        '
        'Label94
        '
        Me.Label94.Location = New System.Drawing.Point(6, 46)
        Me.Label94.Name = "Label94"
        Me.Label94.AutoSize = False
        Me.Label94.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label94.Size = New System.Drawing.Size(100, 20)
        Me.Label94.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.GroupBox19.Controls.Add(Me.Label94)
        '
        'Label93
        '
        Me.Label93.Location = New System.Drawing.Point(112, 46)
        Me.Label93.Name = "Label93"
        Me.Label93.AutoSize = False
        Me.Label93.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label93.Size = New System.Drawing.Size(100, 20)
        Me.Label93.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.GroupBox19.Controls.Add(Me.Label93)
        '
        ' Valores iniciales: primero las etiquetas, que los cálculos leen al cambiar las cajas.
        '
        Me.Label10.Text = "0"
        Me.Label11.Text = "0"
        Me.Label12.Text = "0"
        Me.Label17.Text = "0"
        Me.Label36.Text = "0"
        Me.Label38.Text = "0"
        Me.Label57.Text = "0"
        Me.Label76.Text = "0"
        Me.Label28.Text = "0"
        Me.Label24.Text = "0"
        Me.Label32.Text = "0"
        Me.Label49.Text = "0"
        Me.Label64.Text = "0"
        Me.Label71.Text = "0"
        Me.Label72.Text = "0"
        Me.Label73.Text = "0"
        Me.Label74.Text = "0"
        Me.Label75.Text = "0"
        Me.Label77.Text = "0"
        Me.Label78.Text = "0"
        Me.Label79.Text = "0"
        Me.Label80.Text = "0"
        Me.Label58.Text = "0"
        Me.Label81.Text = "0"
        Me.Label63.Text = "0"
        Me.Label62.Text = "0"
        Me.Label83.Text = "0"
        Me.Label82.Text = "0"
        Me.Label84.Text = "0"
        Me.Label85.Text = "0"
        Me.Label86.Text = "0"
        Me.Label69.Text = "0"
        Me.Label70.Text = "0"
        Me.Label87.Text = "No"
        Me.Label89.Text = "0"
        Me.Label88.Text = "0"
        Me.Label90.Text = "0"
        Me.Label91.Text = "0"
        Me.Label92.Text = "No"
        Me.Label94.Text = "0"
        Me.Label93.Text = "0"
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {31, 0, 0, 0})
        Me.NumericUpDown1.Value = New Decimal(New Integer() {30, 0, 0, 0})
        Me.NumericUpDown2.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.TextBox6.Text = "0"
        Me.TextBox5.Text = "0"
        Me.TextBox20.Text = "0"
        Me.TextBox43.Text = "0"
        Me.TextBox44.Text = "0"
        Me.TextBox57.Text = "0"
        Me.TextBox4.Text = "0"
        Me.TextBox8.Text = "0"
        Me.TextBox13.Text = "0"
        Me.TextBox14.Text = "0"
        Me.TextBox15.Text = "0"
        Me.TextBox9.Text = "0"
        Me.TextBox16.Text = "0"
        Me.TextBox17.Text = "0"
        Me.TextBox37.Text = "0"
        Me.TextBox35.Text = "0"
        Me.TextBox38.Text = "Pesos"
        Me.TextBox39.Text = "0"
        Me.TextBox41.Text = "0"
        Me.TextBox40.Text = "0"
        Me.TextBox47.Text = "0"
        Me.TextBox48.Text = "0"
        Me.TextBox49.Text = "0"
        Me.TextBox50.Text = "0"
        Me.TextBox24.Text = "0"
        Me.TextBox25.Text = "0"
        Me.TextBox53.Text = "0"
        Me.TextBox54.Text = "0"
        Me.TextBox58.Text = "0"
        Me.TextBox55.Text = "0"
        Me.TextBox56.Text = "0"
        Me.TextBox62.Text = "0"
        Me.TextBox59.Text = "0"
        Me.TextBox42.Text = "0"
        Me.TextBox46.Text = "0"
        Me.TextBox52.Text = ""
        Me.TextBox51.Text = ""
        Me.TextBox60.Text = "0"
        '
        'Liquidaciones
        '
        Me.ClientSize = New System.Drawing.Size(900, 726)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.ComboBox2)
        Me.Controls.Add(Me.NumericUpDown1)
        Me.Controls.Add(Me.TextBox6)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.TextBox20)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.TextBox43)
        Me.Controls.Add(Me.TextBox44)
        Me.Controls.Add(Me.Label57)
        Me.Controls.Add(Me.TextBox57)
        Me.Controls.Add(Me.Label76)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.TextBox8)
        Me.Controls.Add(Me.TextBox13)
        Me.Controls.Add(Me.TextBox14)
        Me.Controls.Add(Me.TextBox15)
        Me.Controls.Add(Me.TextBox9)
        Me.Controls.Add(Me.NumericUpDown2)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.TextBox16)
        Me.Controls.Add(Me.TextBox17)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.TextBox37)
        Me.Controls.Add(Me.Label49)
        Me.Controls.Add(Me.TextBox35)
        Me.Controls.Add(Me.TextBox38)
        Me.Controls.Add(Me.TextBox39)
        Me.Controls.Add(Me.TextBox41)
        Me.Controls.Add(Me.TextBox40)
        Me.Controls.Add(Me.Label64)
        Me.Controls.Add(Me.TextBox47)
        Me.Controls.Add(Me.TextBox48)
        Me.Controls.Add(Me.TextBox49)
        Me.Controls.Add(Me.TextBox50)
        Me.Controls.Add(Me.TextBox24)
        Me.Controls.Add(Me.TextBox25)
        Me.Controls.Add(Me.GroupBox13)
        Me.Controls.Add(Me.GroupBox14)
        Me.Controls.Add(Me.GroupBox16)
        Me.Controls.Add(Me.GroupBox17)
        Me.Controls.Add(Me.GroupBox18)
        Me.Controls.Add(Me.GroupBox19)
        Me.Name = "Liquidaciones"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Liquidación de Sueldo"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox24 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox25 As System.Windows.Forms.TextBox
End Class
