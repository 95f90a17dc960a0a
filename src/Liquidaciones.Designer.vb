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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.Location = New System.Drawing.Point(97, 12)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(320, 21)
        '
        'ComboBox2
        '
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12"})
        Me.ComboBox2.Location = New System.Drawing.Point(465, 12)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(50, 21)
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Location = New System.Drawing.Point(167, 74)
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(100, 20)
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(167, 100)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(100, 20)
        Me.TextBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(167, 126)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(100, 20)
        Me.TextBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(167, 48)
        Me.Label10.Name = "Label10"
        Me.Label10.AutoSize = False
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.Size = New System.Drawing.Size(100, 20)
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label11
        '
        Me.Label11.Name = "Label11"
        Me.Label11.Visible = False
        '
        'Label12
        '
        Me.Label12.Name = "Label12"
        Me.Label12.Visible = False
        '
        'Label17
        '
        Me.Label17.Name = "Label17"
        Me.Label17.Visible = False
        '
        'TextBox20
        '
        Me.TextBox20.Location = New System.Drawing.Point(167, 230)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(100, 20)
        Me.TextBox20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label36
        '
        Me.Label36.Name = "Label36"
        Me.Label36.Visible = False
        '
        'Label38
        '
        Me.Label38.Name = "Label38"
        Me.Label38.Visible = False
        '
        'TextBox43
        '
        Me.TextBox43.Location = New System.Drawing.Point(167, 334)
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New System.Drawing.Size(100, 20)
        Me.TextBox43.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox44
        '
        Me.TextBox44.Location = New System.Drawing.Point(167, 308)
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New System.Drawing.Size(100, 20)
        Me.TextBox44.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label57
        '
        Me.Label57.Name = "Label57"
        Me.Label57.Visible = False
        '
        'TextBox57
        '
        Me.TextBox57.Location = New System.Drawing.Point(767, 308)
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.Size = New System.Drawing.Size(100, 20)
        Me.TextBox57.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(467, 126)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(100, 20)
        Me.TextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(467, 178)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(100, 20)
        Me.TextBox8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox13
        '
        Me.TextBox13.Location = New System.Drawing.Point(167, 152)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(100, 20)
        Me.TextBox13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox14
        '
        Me.TextBox14.Location = New System.Drawing.Point(167, 178)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(100, 20)
        Me.TextBox14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox15
        '
        Me.TextBox15.Location = New System.Drawing.Point(167, 204)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(100, 20)
        Me.TextBox15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(467, 230)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(100, 20)
        Me.TextBox9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NumericUpDown2
        '
        Me.NumericUpDown2.Location = New System.Drawing.Point(467, 152)
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.NumericUpDown2.Size = New System.Drawing.Size(100, 20)
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(467, 74)
        Me.Label28.Name = "Label28"
        Me.Label28.AutoSize = False
        Me.Label28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label28.Size = New System.Drawing.Size(100, 20)
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(767, 74)
        Me.Label24.Name = "Label24"
        Me.Label24.AutoSize = False
        Me.Label24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label24.Size = New System.Drawing.Size(100, 20)
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox16
        '
        Me.TextBox16.Location = New System.Drawing.Point(467, 100)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(100, 20)
        Me.TextBox16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox17
        '
        Me.TextBox17.Location = New System.Drawing.Point(467, 204)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(100, 20)
        Me.TextBox17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label32
        '
        Me.Label32.Name = "Label32"
        Me.Label32.Visible = False
        '
        'TextBox37
        '
        Me.TextBox37.Location = New System.Drawing.Point(767, 126)
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New System.Drawing.Size(100, 20)
        Me.TextBox37.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label49
        '
        Me.Label49.Name = "Label49"
        Me.Label49.Visible = False
        '
        'TextBox35
        '
        Me.TextBox35.Location = New System.Drawing.Point(767, 178)
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New System.Drawing.Size(100, 20)
        Me.TextBox35.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox38
        '
        Me.TextBox38.Location = New System.Drawing.Point(467, 334)
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New System.Drawing.Size(100, 20)
        Me.TextBox38.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox39
        '
        Me.TextBox39.Location = New System.Drawing.Point(767, 48)
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New System.Drawing.Size(100, 20)
        Me.TextBox39.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox41
        '
        Me.TextBox41.Location = New System.Drawing.Point(767, 152)
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New System.Drawing.Size(100, 20)
        Me.TextBox41.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox40
        '
        Me.TextBox40.Location = New System.Drawing.Point(767, 100)
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New System.Drawing.Size(100, 20)
        Me.TextBox40.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label64
        '
        Me.Label64.Name = "Label64"
        Me.Label64.Visible = False
        '
        'TextBox47
        '
        Me.TextBox47.Location = New System.Drawing.Point(767, 334)
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New System.Drawing.Size(100, 20)
        Me.TextBox47.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox48
        '
        Me.TextBox48.Location = New System.Drawing.Point(767, 230)
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Size = New System.Drawing.Size(100, 20)
        Me.TextBox48.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox49
        '
        Me.TextBox49.Location = New System.Drawing.Point(767, 256)
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.Size = New System.Drawing.Size(100, 20)
        Me.TextBox49.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox50
        '
        Me.TextBox50.Location = New System.Drawing.Point(767, 282)
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Size = New System.Drawing.Size(100, 20)
        Me.TextBox50.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox24
        '
        Me.TextBox24.Location = New System.Drawing.Point(167, 256)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(100, 20)
        Me.TextBox24.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox25
        '
        Me.TextBox25.Location = New System.Drawing.Point(167, 282)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(100, 20)
        Me.TextBox25.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox13
        '
        Me.GroupBox13.Location = New System.Drawing.Point(12, 366)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Text = "Otros Descuentos"
        Me.GroupBox13.Size = New System.Drawing.Size(263, 128)
        '
        'Label71
        '
        Me.Label71.Name = "Label71"
        Me.Label71.Visible = False
        '
        'TextBox53
        '
        Me.TextBox53.Location = New System.Drawing.Point(159, 98)
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.Size = New System.Drawing.Size(100, 20)
        Me.TextBox53.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.GroupBox13.Controls.Add(Me.TextBox53)
        '
        'TextBox54
        '
        Me.TextBox54.Location = New System.Drawing.Point(159, 20)
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.Size = New System.Drawing.Size(100, 20)
        Me.TextBox54.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.GroupBox13.Controls.Add(Me.TextBox54)
        '
        'TextBox58
        '
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.Size = New System.Drawing.Size(100, 20)
        Me.TextBox58.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' Ninguna rutina lee su valor: solo vuelve a sumar los descuentos laborales al cambiar.
        Me.TextBox58.Visible = False
        '
        'TextBox55
        '
        Me.TextBox55.Location = New System.Drawing.Point(159, 46)
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.Size = New System.Drawing.Size(100, 20)
        Me.TextBox55.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.GroupBox13.Controls.Add(Me.TextBox55)
        '
        'TextBox56
        '
        Me.TextBox56.Location = New System.Drawing.Point(159, 72)
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.Size = New System.Drawing.Size(100, 20)
        Me.TextBox56.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.GroupBox13.Controls.Add(Me.TextBox56)
        '
        'GroupBox14
        '
        Me.GroupBox14.Location = New System.Drawing.Point(312, 366)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Text = "Total Imponible"
        Me.GroupBox14.Size = New System.Drawing.Size(130, 50)
        '
        'TextBox62
        '
        Me.TextBox62.Location = New System.Drawing.Point(15, 20)
        Me.TextBox62.Name = "TextBox62"
        Me.TextBox62.Size = New System.Drawing.Size(100, 20)
        Me.TextBox62.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.GroupBox14.Controls.Add(Me.TextBox62)
        '
        'Label78
        '
        Me.Label78.Name = "Label78"
        Me.Label78.Visible = False
        '
        'Label79
        '
        Me.Label79.Name = "Label79"
        Me.Label79.Visible = False
        '
        'GroupBox16
        '
        Me.GroupBox16.Location = New System.Drawing.Point(452, 366)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Text = "Total Haberes"
        Me.GroupBox16.Size = New System.Drawing.Size(130, 50)
        '
        'TextBox59
        '
        Me.TextBox59.Location = New System.Drawing.Point(15, 20)
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.Size = New System.Drawing.Size(100, 20)
        Me.TextBox59.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.GroupBox16.Controls.Add(Me.TextBox59)
        '
        'Label58
        '
        Me.Label58.Name = "Label58"
        Me.Label58.Visible = False
        '
        'Label63
        '
        Me.Label63.Name = "Label63"
        Me.Label63.Visible = False
        '
        'Label62
        '
        Me.Label62.Name = "Label62"
        Me.Label62.Visible = False
        '
        'Label83
        '
        Me.Label83.Name = "Label83"
        Me.Label83.Visible = False
        '
        'Label82
        '
        Me.Label82.Name = "Label82"
        Me.Label82.Visible = False
        '
        'Label86
        '
        Me.Label86.Location = New System.Drawing.Point(767, 204)
        Me.Label86.Name = "Label86"
        Me.Label86.AutoSize = False
        Me.Label86.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label86.Size = New System.Drawing.Size(100, 20)
        Me.Label86.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox17
        '
        Me.GroupBox17.Location = New System.Drawing.Point(732, 366)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Text = "Seguro de Cesantía"
        Me.GroupBox17.Size = New System.Drawing.Size(135, 50)
        '
        'Label69
        '
        Me.Label69.Name = "Label69"
        Me.Label69.Visible = False
        '
        'TextBox42
        '
        Me.TextBox42.Location = New System.Drawing.Point(15, 20)
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New System.Drawing.Size(100, 20)
        Me.TextBox42.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.GroupBox17.Controls.Add(Me.TextBox42)
        '
        'Label70
        '
        Me.Label70.Name = "Label70"
        Me.Label70.Visible = False
        '
        'GroupBox18
        '
        Me.GroupBox18.Location = New System.Drawing.Point(312, 422)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Text = "Líquido a Pagar"
        Me.GroupBox18.Size = New System.Drawing.Size(555, 56)
        '
        'TextBox46
        '
        Me.TextBox46.Location = New System.Drawing.Point(10, 22)
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Size = New System.Drawing.Size(100, 20)
        Me.TextBox46.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.GroupBox18.Controls.Add(Me.TextBox46)
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(130, 18)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(100, 26)
        Me.Button2.Text = "Calcular"
        Me.GroupBox18.Controls.Add(Me.Button2)
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(240, 18)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(100, 26)
        Me.Button3.Text = "Grabar"
        Me.GroupBox18.Controls.Add(Me.Button3)
        '
        'Label87
        '
        Me.Label87.Location = New System.Drawing.Point(467, 48)
        Me.Label87.Name = "Label87"
        Me.Label87.AutoSize = False
        Me.Label87.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label87.Size = New System.Drawing.Size(100, 20)
        Me.Label87.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox52
        '
        Me.TextBox52.Location = New System.Drawing.Point(467, 308)
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Size = New System.Drawing.Size(100, 20)
        Me.TextBox52.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox51
        '
        Me.TextBox51.Location = New System.Drawing.Point(467, 256)
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Size = New System.Drawing.Size(100, 20)
        Me.TextBox51.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label91
        '
        Me.Label91.Name = "Label91"
        Me.Label91.Visible = False
        '
        'GroupBox19
        '
        Me.GroupBox19.Location = New System.Drawing.Point(592, 366)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Text = "Total Descuentos"
        Me.GroupBox19.Size = New System.Drawing.Size(130, 50)
        '
        'TextBox60
        '
        Me.TextBox60.Location = New System.Drawing.Point(15, 20)
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.Size = New System.Drawing.Size(100, 20)
        Me.TextBox60.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.GroupBox19.Controls.Add(Me.TextBox60)
        '
        'Label92
        '
        Me.Label92.Location = New System.Drawing.Point(467, 282)
        Me.Label92.Name = "Label92"
        Me.Label92.AutoSize = False
        Me.Label92.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label92.Size = New System.Drawing.Size(100, 20)
        Me.Label92.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label72
        '
        Me.Label72.Location = New System.Drawing.Point(12, 15)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(80, 17)
        Me.Label72.Text = "Trabajador"
        '
        'Label73
        '
        Me.Label73.Location = New System.Drawing.Point(420, 15)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(40, 17)
        Me.Label73.Text = "Mes"
        '
        'Label74
        '
        Me.Label74.Location = New System.Drawing.Point(12, 51)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(150, 17)
        Me.Label74.Text = "Sueldo base"
        '
        'Label75
        '
        Me.Label75.Location = New System.Drawing.Point(12, 77)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(150, 17)
        Me.Label75.Text = "Días trabajados"
        '
        'Label76
        '
        Me.Label76.Location = New System.Drawing.Point(12, 103)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(150, 17)
        Me.Label76.Text = "Valor día"
        '
        'Label77
        '
        Me.Label77.Location = New System.Drawing.Point(12, 129)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(150, 17)
        Me.Label77.Text = "Sueldo del período"
        '
        'Label80
        '
        Me.Label80.Location = New System.Drawing.Point(12, 155)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(150, 17)
        Me.Label80.Text = "Bono imponible 1"
        '
        'Label81
        '
        Me.Label81.Location = New System.Drawing.Point(12, 181)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(150, 17)
        Me.Label81.Text = "Bono imponible 2"
        '
        'Label84
        '
        Me.Label84.Location = New System.Drawing.Point(12, 207)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(150, 17)
        Me.Label84.Text = "Bono imponible 3"
        '
        'Label85
        '
        Me.Label85.Location = New System.Drawing.Point(12, 233)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(150, 17)
        Me.Label85.Text = "Otros imponibles"
        '
        'Label88
        '
        Me.Label88.Location = New System.Drawing.Point(12, 259)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(150, 17)
        Me.Label88.Text = "Colación"
        '
        'Label89
        '
        Me.Label89.Location = New System.Drawing.Point(12, 285)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(150, 17)
        Me.Label89.Text = "Movilización"
        '
        'Label90
        '
        Me.Label90.Location = New System.Drawing.Point(12, 311)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(150, 17)
        Me.Label90.Text = "AFP tasa %"
        '
        'Label93
        '
        Me.Label93.Location = New System.Drawing.Point(12, 337)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(150, 17)
        Me.Label93.Text = "AFP"
        '
        'Label94
        '
        Me.Label94.Location = New System.Drawing.Point(312, 51)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(150, 17)
        Me.Label94.Text = "Con gratificación"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(312, 77)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(150, 17)
        Me.Label1.Text = "Tope gratificación"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(312, 103)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(150, 17)
        Me.Label2.Text = "Gratificación"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(312, 129)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(150, 17)
        Me.Label3.Text = "Jornada (horas)"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(312, 155)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(150, 17)
        Me.Label4.Text = "Horas extra"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(312, 181)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(150, 17)
        Me.Label5.Text = "Valor hora extra"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(312, 207)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(150, 17)
        Me.Label6.Text = "Monto horas extra"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(312, 233)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(150, 17)
        Me.Label7.Text = "Beneficios imponibles"
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(312, 259)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(150, 17)
        Me.Label8.Text = "Contrato"
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(312, 285)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(150, 17)
        Me.Label9.Text = "Con seguro de cesantía"
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(312, 311)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(150, 17)
        Me.Label13.Text = "Salud"
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(312, 337)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(150, 17)
        Me.Label14.Text = "Tipo de plan"
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(612, 51)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(150, 17)
        Me.Label15.Text = "Plan de salud"
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(612, 77)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(150, 17)
        Me.Label16.Text = "Valor UF"
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(612, 103)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(150, 17)
        Me.Label18.Text = "Plan en pesos"
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(612, 129)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(150, 17)
        Me.Label19.Text = "Salud 7 %"
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(612, 155)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(150, 17)
        Me.Label20.Text = "Adicional salud"
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(612, 181)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(150, 17)
        Me.Label21.Text = "Total salud"
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(612, 207)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(150, 17)
        Me.Label22.Text = "Anticipo"
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(612, 233)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(150, 17)
        Me.Label23.Text = "Descuento laboral 1"
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(612, 259)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(150, 17)
        Me.Label25.Text = "Descuento laboral 2"
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(612, 285)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(150, 17)
        Me.Label26.Text = "Descuento laboral 3"
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(612, 311)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(150, 17)
        Me.Label27.Text = "Descuento laboral 4"
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(612, 337)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(150, 17)
        Me.Label29.Text = "Descuentos laborales"
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(6, 23)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(150, 17)
        Me.Label30.Text = "Otro descuento 1"
        Me.GroupBox13.Controls.Add(Me.Label30)
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(6, 49)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(150, 17)
        Me.Label31.Text = "Otro descuento 2"
        Me.GroupBox13.Controls.Add(Me.Label31)
        '
        'Label33
        '
        Me.Label33.Location = New System.Drawing.Point(6, 75)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(150, 17)
        Me.Label33.Text = "Otro descuento 3"
        Me.GroupBox13.Controls.Add(Me.Label33)
        '
        'Label34
        '
        Me.Label34.Location = New System.Drawing.Point(6, 101)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(150, 17)
        Me.Label34.Text = "Total otros descuentos"
        Me.GroupBox13.Controls.Add(Me.Label34)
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
        Me.Label28.Text = "0"
        Me.Label24.Text = "0"
        Me.Label32.Text = "0"
        Me.Label49.Text = "0"
        Me.Label64.Text = "0"
        Me.Label71.Text = "0"
        Me.Label78.Text = "0"
        Me.Label79.Text = "0"
        Me.Label58.Text = "0"
        Me.Label63.Text = "0"
        Me.Label62.Text = "0"
        Me.Label83.Text = "0"
        Me.Label82.Text = "0"
        Me.Label86.Text = "0"
        Me.Label69.Text = "0"
        Me.Label70.Text = "0"
        Me.Label87.Text = "No"
        Me.Label91.Text = "0"
        Me.Label92.Text = "No"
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
        Me.ClientSize = New System.Drawing.Size(880, 506)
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
        Me.Controls.Add(Me.Label71)
        Me.Controls.Add(Me.Label72)
        Me.Controls.Add(Me.Label73)
        Me.Controls.Add(Me.Label74)
        Me.Controls.Add(Me.Label75)
        Me.Controls.Add(Me.TextBox58)
        Me.Controls.Add(Me.Label77)
        Me.Controls.Add(Me.GroupBox14)
        Me.Controls.Add(Me.Label78)
        Me.Controls.Add(Me.Label79)
        Me.Controls.Add(Me.GroupBox16)
        Me.Controls.Add(Me.Label80)
        Me.Controls.Add(Me.Label58)
        Me.Controls.Add(Me.Label81)
        Me.Controls.Add(Me.Label63)
        Me.Controls.Add(Me.Label62)
        Me.Controls.Add(Me.Label83)
        Me.Controls.Add(Me.Label82)
        Me.Controls.Add(Me.Label84)
        Me.Controls.Add(Me.Label85)
        Me.Controls.Add(Me.Label86)
        Me.Controls.Add(Me.GroupBox17)
        Me.Controls.Add(Me.Label69)
        Me.Controls.Add(Me.Label70)
        Me.Controls.Add(Me.GroupBox18)
        Me.Controls.Add(Me.Label87)
        Me.Controls.Add(Me.TextBox52)
        Me.Controls.Add(Me.Label89)
        Me.Controls.Add(Me.TextBox51)
        Me.Controls.Add(Me.Label88)
        Me.Controls.Add(Me.Label90)
        Me.Controls.Add(Me.Label91)
        Me.Controls.Add(Me.GroupBox19)
        Me.Controls.Add(Me.Label92)
        Me.Controls.Add(Me.Label94)
        Me.Controls.Add(Me.Label93)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label29)
        Me.Name = "Liquidaciones"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Liquidación de Sueldo"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox24 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox25 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
End Class
