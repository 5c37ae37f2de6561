<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmTeclanteFlotante
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.PanelNum = New System.Windows.Forms.Panel()
        Me.ContextMenuPrincipal = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ModoCompleto = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.NumPad = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.Btn1 = New BotonSinFoco()
        Me.Btn2 = New BotonSinFoco()
        Me.Btn3 = New BotonSinFoco()
        Me.Btn4 = New BotonSinFoco()
        Me.Btn5 = New BotonSinFoco()
        Me.Btn6 = New BotonSinFoco()
        Me.Btn7 = New BotonSinFoco()
        Me.Btn8 = New BotonSinFoco()
        Me.Btn9 = New BotonSinFoco()
        Me.BtnPunto = New BotonSinFoco()
        Me.Btn0 = New BotonSinFoco()
        Me.BtnBorrarNum = New BotonSinFoco()
        Me.BtnAceptarNum = New BotonSinFoco()
        Me.PanelQwerty = New System.Windows.Forms.Panel()
        Me.BtnEsc = New BotonSinFoco()
        Me.BtnGrado = New BotonSinFoco()
        Me.BtnExclam = New BotonSinFoco()
        Me.BtnComillas = New BotonSinFoco()
        Me.BtnHash = New BotonSinFoco()
        Me.BtnDollar = New BotonSinFoco()
        Me.BtnPorcent = New BotonSinFoco()
        Me.BtnAnd = New BotonSinFoco()
        Me.BtnSlash = New BotonSinFoco()
        Me.BtnPar1 = New BotonSinFoco()
        Me.BtnPar2 = New BotonSinFoco()
        Me.BtnIgual = New BotonSinFoco()
        Me.BtnInterr1 = New BotonSinFoco()
        Me.BtnInterr2 = New BotonSinFoco()
        Me.BtnBorrarQwerty = New BotonSinFoco()
        Me.BtnTab = New BotonSinFoco()
        Me.BtnQ = New BotonSinFoco()
        Me.BtnW = New BotonSinFoco()
        Me.BtnE = New BotonSinFoco()
        Me.BtnR = New BotonSinFoco()
        Me.BtnT = New BotonSinFoco()
        Me.BtnY = New BotonSinFoco()
        Me.BtnU = New BotonSinFoco()
        Me.BtnI = New BotonSinFoco()
        Me.BtnO = New BotonSinFoco()
        Me.BtnP = New BotonSinFoco()
        Me.BtnAcento = New BotonSinFoco()
        Me.BtnAsterisco = New BotonSinFoco()
        Me.BtnEnterQwerty = New BotonSinFoco()
        Me.BtnBloqMayus = New BotonSinFoco()
        Me.BtnA = New BotonSinFoco()
        Me.BtnS = New BotonSinFoco()
        Me.BtnD = New BotonSinFoco()
        Me.BtnF = New BotonSinFoco()
        Me.BtnG = New BotonSinFoco()
        Me.BtnH = New BotonSinFoco()
        Me.BtnJ = New BotonSinFoco()
        Me.BtnK = New BotonSinFoco()
        Me.BtnL = New BotonSinFoco()
        Me.BtnNene = New BotonSinFoco()
        Me.BtnCorch1 = New BotonSinFoco()
        Me.BtnCorch2 = New BotonSinFoco()
        Me.BtnMayus1 = New BotonSinFoco()
        Me.BtnZ = New BotonSinFoco()
        Me.BtnX = New BotonSinFoco()
        Me.BtnC = New BotonSinFoco()
        Me.BtnV = New BotonSinFoco()
        Me.BtnB = New BotonSinFoco()
        Me.BtnN = New BotonSinFoco()
        Me.BtnM = New BotonSinFoco()
        Me.BtnComa = New BotonSinFoco()
        Me.BtnPuntoTxt = New BotonSinFoco()
        Me.BtnGuion = New BotonSinFoco()
        Me.BtnFlechaArriba = New BotonSinFoco()
        Me.BtnMayus2 = New BotonSinFoco()
        Me.BtnSupr = New BotonSinFoco()
        Me.BtnFn = New BotonSinFoco()
        Me.BtnCtrl1 = New BotonSinFoco()
        Me.BtnWin = New BotonSinFoco()
        Me.BtnAlt = New BotonSinFoco()
        Me.BtnEspacio = New BotonSinFoco()
        Me.BtnAltGr = New BotonSinFoco()
        Me.BtnCtrl2 = New BotonSinFoco()
        Me.BtnFlechaIzquierda = New BotonSinFoco()
        Me.BtnFlechaAbajo = New BotonSinFoco()
        Me.BtnFlechaDerecha = New BotonSinFoco()
        Me.BtnMenuContext = New BotonSinFoco()
        Me.PanelNum.SuspendLayout()
        Me.ContextMenuPrincipal.SuspendLayout()
        Me.PanelQwerty.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelNum
        '
        Me.PanelNum.BackColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PanelNum.ContextMenuStrip = Me.ContextMenuPrincipal
        Me.PanelNum.Controls.Add(Me.Btn1)
        Me.PanelNum.Controls.Add(Me.Btn2)
        Me.PanelNum.Controls.Add(Me.Btn3)
        Me.PanelNum.Controls.Add(Me.Btn4)
        Me.PanelNum.Controls.Add(Me.Btn5)
        Me.PanelNum.Controls.Add(Me.Btn6)
        Me.PanelNum.Controls.Add(Me.Btn7)
        Me.PanelNum.Controls.Add(Me.Btn8)
        Me.PanelNum.Controls.Add(Me.Btn9)
        Me.PanelNum.Controls.Add(Me.BtnPunto)
        Me.PanelNum.Controls.Add(Me.Btn0)
        Me.PanelNum.Controls.Add(Me.BtnBorrarNum)
        Me.PanelNum.Controls.Add(Me.BtnAceptarNum)
        Me.PanelNum.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelNum.Location = New System.Drawing.Point(0, 0)
        Me.PanelNum.Name = "PanelNum"
        Me.PanelNum.Size = New System.Drawing.Size(265, 320)
        Me.PanelNum.TabIndex = 0
        '
        'ContextMenuPrincipal
        '
        Me.ContextMenuPrincipal.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ModoCompleto, Me.ToolStripSeparator1, Me.NumPad, Me.ToolStripSeparator2})
        Me.ContextMenuPrincipal.Name = "ContextMenuPrincipal"
        Me.ContextMenuPrincipal.Size = New System.Drawing.Size(171, 60)
        '
        'ModoCompleto
        '
        Me.ModoCompleto.Name = "ModoCompleto"
        Me.ModoCompleto.Size = New System.Drawing.Size(170, 22)
        Me.ModoCompleto.Text = "Teclado Completo"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(167, 6)
        '
        'NumPad
        '
        Me.NumPad.Name = "NumPad"
        Me.NumPad.Size = New System.Drawing.Size(170, 22)
        Me.NumPad.Text = "NumPad"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(167, 6)
        '
        'Btn1
        '
        Me.Btn1.BackColor = System.Drawing.Color.White
        Me.Btn1.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.Btn1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn1.Font = New System.Drawing.Font("Segoe UI", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn1.ForeColor = System.Drawing.Color.Black
        Me.Btn1.Location = New System.Drawing.Point(20, 10)
        Me.Btn1.Name = "Btn1"
        Me.Btn1.Size = New System.Drawing.Size(60, 60)
        Me.Btn1.TabIndex = 0
        Me.Btn1.Text = "1"
        Me.Btn1.UseVisualStyleBackColor = False
        '
        'Btn2
        '
        Me.Btn2.BackColor = System.Drawing.Color.White
        Me.Btn2.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.Btn2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn2.Font = New System.Drawing.Font("Segoe UI", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn2.ForeColor = System.Drawing.Color.Black
        Me.Btn2.Location = New System.Drawing.Point(86, 10)
        Me.Btn2.Name = "Btn2"
        Me.Btn2.Size = New System.Drawing.Size(60, 60)
        Me.Btn2.TabIndex = 1
        Me.Btn2.Text = "2"
        Me.Btn2.UseVisualStyleBackColor = False
        '
        'Btn3
        '
        Me.Btn3.BackColor = System.Drawing.Color.White
        Me.Btn3.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.Btn3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn3.Font = New System.Drawing.Font("Segoe UI", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn3.ForeColor = System.Drawing.Color.Black
        Me.Btn3.Location = New System.Drawing.Point(152, 10)
        Me.Btn3.Name = "Btn3"
        Me.Btn3.Size = New System.Drawing.Size(60, 60)
        Me.Btn3.TabIndex = 2
        Me.Btn3.Text = "3"
        Me.Btn3.UseVisualStyleBackColor = False
        '
        'Btn4
        '
        Me.Btn4.BackColor = System.Drawing.Color.White
        Me.Btn4.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.Btn4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn4.Font = New System.Drawing.Font("Segoe UI", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn4.ForeColor = System.Drawing.Color.Black
        Me.Btn4.Location = New System.Drawing.Point(20, 74)
        Me.Btn4.Name = "Btn4"
        Me.Btn4.Size = New System.Drawing.Size(60, 60)
        Me.Btn4.TabIndex = 3
        Me.Btn4.Text = "4"
        Me.Btn4.UseVisualStyleBackColor = False
        '
        'Btn5
        '
        Me.Btn5.BackColor = System.Drawing.Color.White
        Me.Btn5.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.Btn5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn5.Font = New System.Drawing.Font("Segoe UI", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn5.ForeColor = System.Drawing.Color.Black
        Me.Btn5.Location = New System.Drawing.Point(86, 74)
        Me.Btn5.Name = "Btn5"
        Me.Btn5.Size = New System.Drawing.Size(60, 60)
        Me.Btn5.TabIndex = 4
        Me.Btn5.Text = "5"
        Me.Btn5.UseVisualStyleBackColor = False
        '
        'Btn6
        '
        Me.Btn6.BackColor = System.Drawing.Color.White
        Me.Btn6.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.Btn6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn6.Font = New System.Drawing.Font("Segoe UI", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn6.ForeColor = System.Drawing.Color.Black
        Me.Btn6.Location = New System.Drawing.Point(152, 74)
        Me.Btn6.Name = "Btn6"
        Me.Btn6.Size = New System.Drawing.Size(60, 60)
        Me.Btn6.TabIndex = 5
        Me.Btn6.Text = "6"
        Me.Btn6.UseVisualStyleBackColor = False
        '
        'Btn7
        '
        Me.Btn7.BackColor = System.Drawing.Color.White
        Me.Btn7.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.Btn7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn7.Font = New System.Drawing.Font("Segoe UI", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn7.ForeColor = System.Drawing.Color.Black
        Me.Btn7.Location = New System.Drawing.Point(20, 138)
        Me.Btn7.Name = "Btn7"
        Me.Btn7.Size = New System.Drawing.Size(60, 60)
        Me.Btn7.TabIndex = 6
        Me.Btn7.Text = "7"
        Me.Btn7.UseVisualStyleBackColor = False
        '
        'Btn8
        '
        Me.Btn8.BackColor = System.Drawing.Color.White
        Me.Btn8.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.Btn8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn8.Font = New System.Drawing.Font("Segoe UI", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn8.ForeColor = System.Drawing.Color.Black
        Me.Btn8.Location = New System.Drawing.Point(86, 138)
        Me.Btn8.Name = "Btn8"
        Me.Btn8.Size = New System.Drawing.Size(60, 60)
        Me.Btn8.TabIndex = 7
        Me.Btn8.Text = "8"
        Me.Btn8.UseVisualStyleBackColor = False
        '
        'Btn9
        '
        Me.Btn9.BackColor = System.Drawing.Color.White
        Me.Btn9.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.Btn9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn9.Font = New System.Drawing.Font("Segoe UI", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn9.ForeColor = System.Drawing.Color.Black
        Me.Btn9.Location = New System.Drawing.Point(152, 138)
        Me.Btn9.Name = "Btn9"
        Me.Btn9.Size = New System.Drawing.Size(60, 60)
        Me.Btn9.TabIndex = 8
        Me.Btn9.Text = "9"
        Me.Btn9.UseVisualStyleBackColor = False
        '
        'BtnPunto
        '
        Me.BtnPunto.BackColor = System.Drawing.Color.White
        Me.BtnPunto.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.BtnPunto.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnPunto.Font = New System.Drawing.Font("Segoe UI", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPunto.ForeColor = System.Drawing.Color.Black
        Me.BtnPunto.Location = New System.Drawing.Point(20, 203)
        Me.BtnPunto.Name = "BtnPunto"
        Me.BtnPunto.Size = New System.Drawing.Size(60, 60)
        Me.BtnPunto.TabIndex = 9
        Me.BtnPunto.Text = "."
        Me.BtnPunto.UseVisualStyleBackColor = False
        '
        'Btn0
        '
        Me.Btn0.BackColor = System.Drawing.Color.White
        Me.Btn0.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.Btn0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn0.Font = New System.Drawing.Font("Segoe UI", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn0.ForeColor = System.Drawing.Color.Black
        Me.Btn0.Location = New System.Drawing.Point(86, 203)
        Me.Btn0.Name = "Btn0"
        Me.Btn0.Size = New System.Drawing.Size(60, 60)
        Me.Btn0.TabIndex = 10
        Me.Btn0.Text = "0"
        Me.Btn0.UseVisualStyleBackColor = False
        '
        'BtnBorrarNum
        '
        Me.BtnBorrarNum.BackColor = System.Drawing.Color.FromArgb(CType(CType(114, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.BtnBorrarNum.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.BtnBorrarNum.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnBorrarNum.Font = New System.Drawing.Font("Segoe UI", 26.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnBorrarNum.ForeColor = System.Drawing.Color.White
        Me.BtnBorrarNum.Location = New System.Drawing.Point(152, 203)
        Me.BtnBorrarNum.Name = "BtnBorrarNum"
        Me.BtnBorrarNum.Size = New System.Drawing.Size(89, 60)
        Me.BtnBorrarNum.TabIndex = 11
        Me.BtnBorrarNum.Text = "⬅"
        Me.BtnBorrarNum.UseVisualStyleBackColor = False
        '
        'BtnAceptarNum
        '
        Me.BtnAceptarNum.BackColor = System.Drawing.Color.Green
        Me.BtnAceptarNum.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.BtnAceptarNum.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnAceptarNum.Font = New System.Drawing.Font("Segoe UI", 14.0!, System.Drawing.FontStyle.Bold)
        Me.BtnAceptarNum.ForeColor = System.Drawing.Color.White
        Me.BtnAceptarNum.Location = New System.Drawing.Point(20, 269)
        Me.BtnAceptarNum.Name = "BtnAceptarNum"
        Me.BtnAceptarNum.Size = New System.Drawing.Size(221, 42)
        Me.BtnAceptarNum.TabIndex = 12
        Me.BtnAceptarNum.Text = "Aceptar"
        Me.BtnAceptarNum.UseVisualStyleBackColor = False
        '
        'PanelQwerty
        '
        Me.PanelQwerty.BackColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PanelQwerty.ContextMenuStrip = Me.ContextMenuPrincipal
        Me.PanelQwerty.Controls.Add(Me.BtnEsc)
        Me.PanelQwerty.Controls.Add(Me.BtnGrado)
        Me.PanelQwerty.Controls.Add(Me.BtnExclam)
        Me.PanelQwerty.Controls.Add(Me.BtnComillas)
        Me.PanelQwerty.Controls.Add(Me.BtnHash)
        Me.PanelQwerty.Controls.Add(Me.BtnDollar)
        Me.PanelQwerty.Controls.Add(Me.BtnPorcent)
        Me.PanelQwerty.Controls.Add(Me.BtnAnd)
        Me.PanelQwerty.Controls.Add(Me.BtnSlash)
        Me.PanelQwerty.Controls.Add(Me.BtnPar1)
        Me.PanelQwerty.Controls.Add(Me.BtnPar2)
        Me.PanelQwerty.Controls.Add(Me.BtnIgual)
        Me.PanelQwerty.Controls.Add(Me.BtnInterr1)
        Me.PanelQwerty.Controls.Add(Me.BtnInterr2)
        Me.PanelQwerty.Controls.Add(Me.BtnBorrarQwerty)
        Me.PanelQwerty.Controls.Add(Me.BtnTab)
        Me.PanelQwerty.Controls.Add(Me.BtnQ)
        Me.PanelQwerty.Controls.Add(Me.BtnW)
        Me.PanelQwerty.Controls.Add(Me.BtnE)
        Me.PanelQwerty.Controls.Add(Me.BtnR)
        Me.PanelQwerty.Controls.Add(Me.BtnT)
        Me.PanelQwerty.Controls.Add(Me.BtnY)
        Me.PanelQwerty.Controls.Add(Me.BtnU)
        Me.PanelQwerty.Controls.Add(Me.BtnI)
        Me.PanelQwerty.Controls.Add(Me.BtnO)
        Me.PanelQwerty.Controls.Add(Me.BtnP)
        Me.PanelQwerty.Controls.Add(Me.BtnAcento)
        Me.PanelQwerty.Controls.Add(Me.BtnAsterisco)
        Me.PanelQwerty.Controls.Add(Me.BtnEnterQwerty)
        Me.PanelQwerty.Controls.Add(Me.BtnBloqMayus)
        Me.PanelQwerty.Controls.Add(Me.BtnA)
        Me.PanelQwerty.Controls.Add(Me.BtnS)
        Me.PanelQwerty.Controls.Add(Me.BtnD)
        Me.PanelQwerty.Controls.Add(Me.BtnF)
        Me.PanelQwerty.Controls.Add(Me.BtnG)
        Me.PanelQwerty.Controls.Add(Me.BtnH)
        Me.PanelQwerty.Controls.Add(Me.BtnJ)
        Me.PanelQwerty.Controls.Add(Me.BtnK)
        Me.PanelQwerty.Controls.Add(Me.BtnL)
        Me.PanelQwerty.Controls.Add(Me.BtnNene)
        Me.PanelQwerty.Controls.Add(Me.BtnCorch1)
        Me.PanelQwerty.Controls.Add(Me.BtnCorch2)
        Me.PanelQwerty.Controls.Add(Me.BtnMayus1)
        Me.PanelQwerty.Controls.Add(Me.BtnZ)
        Me.PanelQwerty.Controls.Add(Me.BtnX)
        Me.PanelQwerty.Controls.Add(Me.BtnC)
        Me.PanelQwerty.Controls.Add(Me.BtnV)
        Me.PanelQwerty.Controls.Add(Me.BtnB)
        Me.PanelQwerty.Controls.Add(Me.BtnN)
        Me.PanelQwerty.Controls.Add(Me.BtnM)
        Me.PanelQwerty.Controls.Add(Me.BtnComa)
        Me.PanelQwerty.Controls.Add(Me.BtnPuntoTxt)
        Me.PanelQwerty.Controls.Add(Me.BtnGuion)
        Me.PanelQwerty.Controls.Add(Me.BtnFlechaArriba)
        Me.PanelQwerty.Controls.Add(Me.BtnMayus2)
        Me.PanelQwerty.Controls.Add(Me.BtnSupr)
        Me.PanelQwerty.Controls.Add(Me.BtnFn)
        Me.PanelQwerty.Controls.Add(Me.BtnCtrl1)
        Me.PanelQwerty.Controls.Add(Me.BtnWin)
        Me.PanelQwerty.Controls.Add(Me.BtnAlt)
        Me.PanelQwerty.Controls.Add(Me.BtnEspacio)
        Me.PanelQwerty.Controls.Add(Me.BtnAltGr)
        Me.PanelQwerty.Controls.Add(Me.BtnCtrl2)
        Me.PanelQwerty.Controls.Add(Me.BtnFlechaIzquierda)
        Me.PanelQwerty.Controls.Add(Me.BtnFlechaAbajo)
        Me.PanelQwerty.Controls.Add(Me.BtnFlechaDerecha)
        Me.PanelQwerty.Controls.Add(Me.BtnMenuContext)
        Me.PanelQwerty.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelQwerty.Location = New System.Drawing.Point(265, 0)
        Me.PanelQwerty.Name = "PanelQwerty"
        Me.PanelQwerty.Size = New System.Drawing.Size(771, 320)
        Me.PanelQwerty.TabIndex = 1
        '
        'BtnEsc
        '
        Me.BtnEsc.BackColor = System.Drawing.Color.White
        Me.BtnEsc.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.BtnEsc.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnEsc.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnEsc.ForeColor = System.Drawing.Color.Black
        Me.BtnEsc.Location = New System.Drawing.Point(10, 10)
        Me.BtnEsc.Name = "BtnEsc"
        Me.BtnEsc.Size = New System.Drawing.Size(45, 45)
        Me.BtnEsc.TabIndex = 0
        Me.BtnEsc.Text = "Esc"
        Me.BtnEsc.UseVisualStyleBackColor = False
        '
        'BtnGrado
        '
        Me.BtnGrado.BackColor = System.Drawing.Color.White
        Me.BtnGrado.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.BtnGrado.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnGrado.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnGrado.ForeColor = System.Drawing.Color.Black
        Me.BtnGrado.Location = New System.Drawing.Point(60, 10)
        Me.BtnGrado.Name = "BtnGrado"
        Me.BtnGrado.Size = New System.Drawing.Size(45, 45)
        Me.BtnGrado.TabIndex = 1
        Me.BtnGrado.Text = "°"
        Me.BtnGrado.UseVisualStyleBackColor = False
        '
        'BtnExclam
        '
        Me.BtnExclam.BackColor = System.Drawing.Color.White
        Me.BtnExclam.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.BtnExclam.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnExclam.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnExclam.ForeColor = System.Drawing.Color.Black
        Me.BtnExclam.Location = New System.Drawing.Point(110, 10)
        Me.BtnExclam.Name = "BtnExclam"
        Me.BtnExclam.Size = New System.Drawing.Size(45, 45)
        Me.BtnExclam.TabIndex = 2
        Me.BtnExclam.Text = "1"
        Me.BtnExclam.UseVisualStyleBackColor = False
        '
        'BtnComillas
        '
        Me.BtnComillas.BackColor = System.Drawing.Color.White
        Me.BtnComillas.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.BtnComillas.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnComillas.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnComillas.ForeColor = System.Drawing.Color.Black
        Me.BtnComillas.Location = New System.Drawing.Point(160, 10)
        Me.BtnComillas.Name = "BtnComillas"
        Me.BtnComillas.Size = New System.Drawing.Size(45, 45)
        Me.BtnComillas.TabIndex = 3
        Me.BtnComillas.Text = "2"
        Me.BtnComillas.UseVisualStyleBackColor = False
        '
        'BtnHash
        '
        Me.BtnHash.BackColor = System.Drawing.Color.White
        Me.BtnHash.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.BtnHash.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnHash.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnHash.ForeColor = System.Drawing.Color.Black
        Me.BtnHash.Location = New System.Drawing.Point(210, 10)
        Me.BtnHash.Name = "BtnHash"
        Me.BtnHash.Size = New System.Drawing.Size(45, 45)
        Me.BtnHash.TabIndex = 4
        Me.BtnHash.Text = "3"
        Me.BtnHash.UseVisualStyleBackColor = False
        '
        'BtnDollar
        '
        Me.BtnDollar.BackColor = System.Drawing.Color.White
        Me.BtnDollar.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.BtnDollar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnDollar.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnDollar.ForeColor = System.Drawing.Color.Black
        Me.BtnDollar.Location = New System.Drawing.Point(260, 10)
        Me.BtnDollar.Name = "BtnDollar"
        Me.BtnDollar.Size = New System.Drawing.Size(45, 45)
        Me.BtnDollar.TabIndex = 5
        Me.BtnDollar.Text = "4"
        Me.BtnDollar.UseVisualStyleBackColor = False
        '
        'BtnPorcent
        '
        Me.BtnPorcent.BackColor = System.Drawing.Color.White
        Me.BtnPorcent.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.BtnPorcent.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnPorcent.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPorcent.ForeColor = System.Drawing.Color.Black
        Me.BtnPorcent.Location = New System.Drawing.Point(310, 10)
        Me.BtnPorcent.Name = "BtnPorcent"
        Me.BtnPorcent.Size = New System.Drawing.Size(45, 45)
        Me.BtnPorcent.TabIndex = 6
        Me.BtnPorcent.Text = "5"
        Me.BtnPorcent.UseVisualStyleBackColor = False
        '
        'BtnAnd
        '
        Me.BtnAnd.BackColor = System.Drawing.Color.White
        Me.BtnAnd.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.BtnAnd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnAnd.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnAnd.ForeColor = System.Drawing.Color.Black
        Me.BtnAnd.Location = New System.Drawing.Point(360, 10)
        Me.BtnAnd.Name = "BtnAnd"
        Me.BtnAnd.Size = New System.Drawing.Size(45, 45)
        Me.BtnAnd.TabIndex = 7
        Me.BtnAnd.Text = "6"
        Me.BtnAnd.UseMnemonic = False
        Me.BtnAnd.UseVisualStyleBackColor = False
        '
        'BtnSlash
        '
        Me.BtnSlash.BackColor = System.Drawing.Color.White
        Me.BtnSlash.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.BtnSlash.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnSlash.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSlash.ForeColor = System.Drawing.Color.Black
        Me.BtnSlash.Location = New System.Drawing.Point(410, 10)
        Me.BtnSlash.Name = "BtnSlash"
        Me.BtnSlash.Size = New System.Drawing.Size(45, 45)
        Me.BtnSlash.TabIndex = 8
        Me.BtnSlash.Text = "7"
        Me.BtnSlash.UseVisualStyleBackColor = False
        '
        'BtnPar1
        '
        Me.BtnPar1.BackColor = System.Drawing.Color.White
        Me.BtnPar1.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.BtnPar1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnPar1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPar1.ForeColor = System.Drawing.Color.Black
        Me.BtnPar1.Location = New System.Drawing.Point(460, 10)
        Me.BtnPar1.Name = "BtnPar1"
        Me.BtnPar1.Size = New System.Drawing.Size(45, 45)
        Me.BtnPar1.TabIndex = 9
        Me.BtnPar1.Text = "8"
        Me.BtnPar1.UseVisualStyleBackColor = False
        '
        'BtnPar2
        '
        Me.BtnPar2.BackColor = System.Drawing.Color.White
        Me.BtnPar2.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.BtnPar2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnPar2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPar2.ForeColor = System.Drawing.Color.Black
        Me.BtnPar2.Location = New System.Drawing.Point(510, 10)
        Me.BtnPar2.Name = "BtnPar2"
        Me.BtnPar2.Size = New System.Drawing.Size(45, 45)
        Me.BtnPar2.TabIndex = 10
        Me.BtnPar2.Text = "9"
        Me.BtnPar2.UseVisualStyleBackColor = False
        '
        'BtnIgual
        '
        Me.BtnIgual.BackColor = System.Drawing.Color.White
        Me.BtnIgual.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.BtnIgual.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnIgual.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnIgual.ForeColor = System.Drawing.Color.Black
        Me.BtnIgual.Location = New System.Drawing.Point(560, 10)
        Me.BtnIgual.Name = "BtnIgual"
        Me.BtnIgual.Size = New System.Drawing.Size(45, 45)
        Me.BtnIgual.TabIndex = 11
        Me.BtnIgual.Text = "0"
        Me.BtnIgual.UseVisualStyleBackColor = False
        '
        'BtnInterr1
        '
        Me.BtnInterr1.BackColor = System.Drawing.Color.White
        Me.BtnInterr1.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.BtnInterr1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnInterr1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnInterr1.ForeColor = System.Drawing.Color.Black
        Me.BtnInterr1.Location = New System.Drawing.Point(610, 10)
        Me.BtnInterr1.Name = "BtnInterr1"
        Me.BtnInterr1.Size = New System.Drawing.Size(45, 45)
        Me.BtnInterr1.TabIndex = 12
        Me.BtnInterr1.Text = "'"
        Me.BtnInterr1.UseVisualStyleBackColor = False
        '
        'BtnInterr2
        '
        Me.BtnInterr2.BackColor = System.Drawing.Color.White
        Me.BtnInterr2.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.BtnInterr2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnInterr2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnInterr2.ForeColor = System.Drawing.Color.Black
        Me.BtnInterr2.Location = New System.Drawing.Point(660, 10)
        Me.BtnInterr2.Name = "BtnInterr2"
        Me.BtnInterr2.Size = New System.Drawing.Size(45, 45)
        Me.BtnInterr2.TabIndex = 13
        Me.BtnInterr2.Text = "¡"
        Me.BtnInterr2.UseVisualStyleBackColor = False
        '
        'BtnBorrarQwerty
        '
        Me.BtnBorrarQwerty.BackColor = System.Drawing.Color.FromArgb(CType(CType(114, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.BtnBorrarQwerty.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.BtnBorrarQwerty.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnBorrarQwerty.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnBorrarQwerty.ForeColor = System.Drawing.Color.White
        Me.BtnBorrarQwerty.Location = New System.Drawing.Point(710, 10)
        Me.BtnBorrarQwerty.Name = "BtnBorrarQwerty"
        Me.BtnBorrarQwerty.Size = New System.Drawing.Size(50, 45)
        Me.BtnBorrarQwerty.TabIndex = 14
        Me.BtnBorrarQwerty.Text = "⬅"
        Me.BtnBorrarQwerty.UseVisualStyleBackColor = False
        '
        'BtnTab
        '
        Me.BtnTab.BackColor = System.Drawing.Color.White
        Me.BtnTab.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.BtnTab.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnTab.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnTab.ForeColor = System.Drawing.Color.Black
        Me.BtnTab.Location = New System.Drawing.Point(10, 60)
        Me.BtnTab.Name = "BtnTab"
        Me.BtnTab.Size = New System.Drawing.Size(55, 45)
        Me.BtnTab.TabIndex = 15
        Me.BtnTab.Text = "Tab ↹"
        Me.BtnTab.UseVisualStyleBackColor = False
        '
        'BtnQ
        '
        Me.BtnQ.BackColor = System.Drawing.Color.White
        Me.BtnQ.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.BtnQ.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnQ.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnQ.ForeColor = System.Drawing.Color.Black
        Me.BtnQ.Location = New System.Drawing.Point(70, 60)
        Me.BtnQ.Name = "BtnQ"
        Me.BtnQ.Size = New System.Drawing.Size(45, 45)
        Me.BtnQ.TabIndex = 16
        Me.BtnQ.Text = "q"
        Me.BtnQ.UseVisualStyleBackColor = False
        '
        'BtnW
        '
        Me.BtnW.BackColor = System.Drawing.Color.White
        Me.BtnW.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.BtnW.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnW.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnW.ForeColor = System.Drawing.Color.Black
        Me.BtnW.Location = New System.Drawing.Point(120, 60)
        Me.BtnW.Name = "BtnW"
        Me.BtnW.Size = New System.Drawing.Size(45, 45)
        Me.BtnW.TabIndex = 17
        Me.BtnW.Text = "w"
        Me.BtnW.UseVisualStyleBackColor = False
        '
        'BtnE
        '
        Me.BtnE.BackColor = System.Drawing.Color.White
        Me.BtnE.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.BtnE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnE.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnE.ForeColor = System.Drawing.Color.Black
        Me.BtnE.Location = New System.Drawing.Point(170, 60)
        Me.BtnE.Name = "BtnE"
        Me.BtnE.Size = New System.Drawing.Size(45, 45)
        Me.BtnE.TabIndex = 18
        Me.BtnE.Text = "e"
        Me.BtnE.UseVisualStyleBackColor = False
        '
        'BtnR
        '
        Me.BtnR.BackColor = System.Drawing.Color.White
        Me.BtnR.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.BtnR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnR.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnR.ForeColor = System.Drawing.Color.Black
        Me.BtnR.Location = New System.Drawing.Point(220, 60)
        Me.BtnR.Name = "BtnR"
        Me.BtnR.Size = New System.Drawing.Size(45, 45)
        Me.BtnR.TabIndex = 19
        Me.BtnR.Text = "r"
        Me.BtnR.UseVisualStyleBackColor = False
        '
        'BtnT
        '
        Me.BtnT.BackColor = System.Drawing.Color.White
        Me.BtnT.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.BtnT.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnT.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnT.ForeColor = System.Drawing.Color.Black
        Me.BtnT.Location = New System.Drawing.Point(270, 60)
        Me.BtnT.Name = "BtnT"
        Me.BtnT.Size = New System.Drawing.Size(45, 45)
        Me.BtnT.TabIndex = 20
        Me.BtnT.Text = "t"
        Me.BtnT.UseVisualStyleBackColor = False
        '
        'BtnY
        '
        Me.BtnY.BackColor = System.Drawing.Color.White
        Me.BtnY.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.BtnY.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnY.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnY.ForeColor = System.Drawing.Color.Black
        Me.BtnY.Location = New System.Drawing.Point(320, 60)
        Me.BtnY.Name = "BtnY"
        Me.BtnY.Size = New System.Drawing.Size(45, 45)
        Me.BtnY.TabIndex = 21
        Me.BtnY.Text = "y"
        Me.BtnY.UseVisualStyleBackColor = False
        '
        'BtnU
        '
        Me.BtnU.BackColor = System.Drawing.Color.White
        Me.BtnU.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.BtnU.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnU.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnU.ForeColor = System.Drawing.Color.Black
        Me.BtnU.Location = New System.Drawing.Point(370, 60)
        Me.BtnU.Name = "BtnU"
        Me.BtnU.Size = New System.Drawing.Size(45, 45)
        Me.BtnU.TabIndex = 22
        Me.BtnU.Text = "u"
        Me.BtnU.UseVisualStyleBackColor = False
        '
        'BtnI
        '
        Me.BtnI.BackColor = System.Drawing.Color.White
        Me.BtnI.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.BtnI.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnI.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnI.ForeColor = System.Drawing.Color.Black
        Me.BtnI.Location = New System.Drawing.Point(420, 60)
        Me.BtnI.Name = "BtnI"
        Me.BtnI.Size = New System.Drawing.Size(45, 45)
        Me.BtnI.TabIndex = 23
        Me.BtnI.Text = "i"
        Me.BtnI.UseVisualStyleBackColor = False
        '
        'BtnO
        '
        Me.BtnO.BackColor = System.Drawing.Color.White
        Me.BtnO.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.BtnO.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnO.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnO.ForeColor = System.Drawing.Color.Black
        Me.BtnO.Location = New System.Drawing.Point(470, 60)
        Me.BtnO.Name = "BtnO"
        Me.BtnO.Size = New System.Drawing.Size(45, 45)
        Me.BtnO.TabIndex = 24
        Me.BtnO.Text = "o"
        Me.BtnO.UseVisualStyleBackColor = False
        '
        'BtnP
        '
        Me.BtnP.BackColor = System.Drawing.Color.White
        Me.BtnP.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.BtnP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnP.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnP.ForeColor = System.Drawing.Color.Black
        Me.BtnP.Location = New System.Drawing.Point(520, 60)
        Me.BtnP.Name = "BtnP"
        Me.BtnP.Size = New System.Drawing.Size(45, 45)
        Me.BtnP.TabIndex = 25
        Me.BtnP.Text = "p"
        Me.BtnP.UseVisualStyleBackColor = False
        '
        'BtnAcento
        '
        Me.BtnAcento.BackColor = System.Drawing.Color.White
        Me.BtnAcento.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.BtnAcento.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnAcento.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnAcento.ForeColor = System.Drawing.Color.Black
        Me.BtnAcento.Location = New System.Drawing.Point(570, 60)
        Me.BtnAcento.Name = "BtnAcento"
        Me.BtnAcento.Size = New System.Drawing.Size(45, 45)
        Me.BtnAcento.TabIndex = 26
        Me.BtnAcento.Text = "´"
        Me.BtnAcento.UseVisualStyleBackColor = False
        '
        'BtnAsterisco
        '
        Me.BtnAsterisco.BackColor = System.Drawing.Color.White
        Me.BtnAsterisco.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.BtnAsterisco.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnAsterisco.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnAsterisco.ForeColor = System.Drawing.Color.Black
        Me.BtnAsterisco.Location = New System.Drawing.Point(620, 60)
        Me.BtnAsterisco.Name = "BtnAsterisco"
        Me.BtnAsterisco.Size = New System.Drawing.Size(45, 45)
        Me.BtnAsterisco.TabIndex = 27
        Me.BtnAsterisco.Text = "+"
        Me.BtnAsterisco.UseVisualStyleBackColor = False
        '
        'BtnEnterQwerty
        '
        Me.BtnEnterQwerty.BackColor = System.Drawing.Color.Green
        Me.BtnEnterQwerty.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.BtnEnterQwerty.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnEnterQwerty.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnEnterQwerty.ForeColor = System.Drawing.Color.White
        Me.BtnEnterQwerty.Location = New System.Drawing.Point(679, 60)
        Me.BtnEnterQwerty.Name = "BtnEnterQwerty"
        Me.BtnEnterQwerty.Size = New System.Drawing.Size(81, 94)
        Me.BtnEnterQwerty.TabIndex = 28
        Me.BtnEnterQwerty.Text = "Enter"
        Me.BtnEnterQwerty.UseVisualStyleBackColor = False
        '
        'BtnBloqMayus
        '
        Me.BtnBloqMayus.BackColor = System.Drawing.Color.White
        Me.BtnBloqMayus.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.BtnBloqMayus.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnBloqMayus.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnBloqMayus.ForeColor = System.Drawing.Color.Black
        Me.BtnBloqMayus.Location = New System.Drawing.Point(10, 110)
        Me.BtnBloqMayus.Name = "BtnBloqMayus"
        Me.BtnBloqMayus.Size = New System.Drawing.Size(65, 45)
        Me.BtnBloqMayus.TabIndex = 29
        Me.BtnBloqMayus.Text = "Bloq May"
        Me.BtnBloqMayus.UseVisualStyleBackColor = False
        '
        'BtnA
        '
        Me.BtnA.BackColor = System.Drawing.Color.White
        Me.BtnA.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.BtnA.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnA.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnA.ForeColor = System.Drawing.Color.Black
        Me.BtnA.Location = New System.Drawing.Point(80, 110)
        Me.BtnA.Name = "BtnA"
        Me.BtnA.Size = New System.Drawing.Size(45, 45)
        Me.BtnA.TabIndex = 30
        Me.BtnA.Text = "a"
        Me.BtnA.UseVisualStyleBackColor = False
        '
        'BtnS
        '
        Me.BtnS.BackColor = System.Drawing.Color.White
        Me.BtnS.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.BtnS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnS.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnS.ForeColor = System.Drawing.Color.Black
        Me.BtnS.Location = New System.Drawing.Point(130, 110)
        Me.BtnS.Name = "BtnS"
        Me.BtnS.Size = New System.Drawing.Size(45, 45)
        Me.BtnS.TabIndex = 31
        Me.BtnS.Text = "s"
        Me.BtnS.UseVisualStyleBackColor = False
        '
        'BtnD
        '
        Me.BtnD.BackColor = System.Drawing.Color.White
        Me.BtnD.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.BtnD.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnD.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnD.ForeColor = System.Drawing.Color.Black
        Me.BtnD.Location = New System.Drawing.Point(180, 110)
        Me.BtnD.Name = "BtnD"
        Me.BtnD.Size = New System.Drawing.Size(45, 45)
        Me.BtnD.TabIndex = 32
        Me.BtnD.Text = "d"
        Me.BtnD.UseVisualStyleBackColor = False
        '
        'BtnF
        '
        Me.BtnF.BackColor = System.Drawing.Color.White
        Me.BtnF.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.BtnF.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnF.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnF.ForeColor = System.Drawing.Color.Black
        Me.BtnF.Location = New System.Drawing.Point(230, 110)
        Me.BtnF.Name = "BtnF"
        Me.BtnF.Size = New System.Drawing.Size(45, 45)
        Me.BtnF.TabIndex = 33
        Me.BtnF.Text = "f"
        Me.BtnF.UseVisualStyleBackColor = False
        '
        'BtnG
        '
        Me.BtnG.BackColor = System.Drawing.Color.White
        Me.BtnG.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.BtnG.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnG.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnG.ForeColor = System.Drawing.Color.Black
        Me.BtnG.Location = New System.Drawing.Point(280, 110)
        Me.BtnG.Name = "BtnG"
        Me.BtnG.Size = New System.Drawing.Size(45, 45)
        Me.BtnG.TabIndex = 34
        Me.BtnG.Text = "g"
        Me.BtnG.UseVisualStyleBackColor = False
        '
        'BtnH
        '
        Me.BtnH.BackColor = System.Drawing.Color.White
        Me.BtnH.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.BtnH.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnH.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnH.ForeColor = System.Drawing.Color.Black
        Me.BtnH.Location = New System.Drawing.Point(330, 110)
        Me.BtnH.Name = "BtnH"
        Me.BtnH.Size = New System.Drawing.Size(45, 45)
        Me.BtnH.TabIndex = 35
        Me.BtnH.Text = "h"
        Me.BtnH.UseVisualStyleBackColor = False
        '
        'BtnJ
        '
        Me.BtnJ.BackColor = System.Drawing.Color.White
        Me.BtnJ.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.BtnJ.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnJ.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnJ.ForeColor = System.Drawing.Color.Black
        Me.BtnJ.Location = New System.Drawing.Point(380, 110)
        Me.BtnJ.Name = "BtnJ"
        Me.BtnJ.Size = New System.Drawing.Size(45, 45)
        Me.BtnJ.TabIndex = 36
        Me.BtnJ.Text = "j"
        Me.BtnJ.UseVisualStyleBackColor = False
        '
        'BtnK
        '
        Me.BtnK.BackColor = System.Drawing.Color.White
        Me.BtnK.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.BtnK.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnK.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnK.ForeColor = System.Drawing.Color.Black
        Me.BtnK.Location = New System.Drawing.Point(430, 110)
        Me.BtnK.Name = "BtnK"
        Me.BtnK.Size = New System.Drawing.Size(45, 45)
        Me.BtnK.TabIndex = 37
        Me.BtnK.Text = "k"
        Me.BtnK.UseVisualStyleBackColor = False
        '
        'BtnL
        '
        Me.BtnL.BackColor = System.Drawing.Color.White
        Me.BtnL.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.BtnL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnL.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnL.ForeColor = System.Drawing.Color.Black
        Me.BtnL.Location = New System.Drawing.Point(480, 110)
        Me.BtnL.Name = "BtnL"
        Me.BtnL.Size = New System.Drawing.Size(45, 45)
        Me.BtnL.TabIndex = 38
        Me.BtnL.Text = "l"
        Me.BtnL.UseVisualStyleBackColor = False
        '
        'BtnNene
        '
        Me.BtnNene.BackColor = System.Drawing.Color.White
        Me.BtnNene.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.BtnNene.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnNene.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnNene.ForeColor = System.Drawing.Color.Black
        Me.BtnNene.Location = New System.Drawing.Point(530, 110)
        Me.BtnNene.Name = "BtnNene"
        Me.BtnNene.Size = New System.Drawing.Size(45, 45)
        Me.BtnNene.TabIndex = 39
        Me.BtnNene.Text = "ñ"
        Me.BtnNene.UseVisualStyleBackColor = False
        '
        'BtnCorch1
        '
        Me.BtnCorch1.BackColor = System.Drawing.Color.White
        Me.BtnCorch1.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.BtnCorch1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnCorch1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCorch1.ForeColor = System.Drawing.Color.Black
        Me.BtnCorch1.Location = New System.Drawing.Point(580, 110)
        Me.BtnCorch1.Name = "BtnCorch1"
        Me.BtnCorch1.Size = New System.Drawing.Size(45, 45)
        Me.BtnCorch1.TabIndex = 40
        Me.BtnCorch1.Text = "{"
        Me.BtnCorch1.UseVisualStyleBackColor = False
        '
        'BtnCorch2
        '
        Me.BtnCorch2.BackColor = System.Drawing.Color.White
        Me.BtnCorch2.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.BtnCorch2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnCorch2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCorch2.ForeColor = System.Drawing.Color.Black
        Me.BtnCorch2.Location = New System.Drawing.Point(630, 110)
        Me.BtnCorch2.Name = "BtnCorch2"
        Me.BtnCorch2.Size = New System.Drawing.Size(45, 45)
        Me.BtnCorch2.TabIndex = 41
        Me.BtnCorch2.Text = "}"
        Me.BtnCorch2.UseVisualStyleBackColor = False
        '
        'BtnMayus1
        '
        Me.BtnMayus1.BackColor = System.Drawing.Color.White
        Me.BtnMayus1.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.BtnMayus1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnMayus1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnMayus1.ForeColor = System.Drawing.Color.Black
        Me.BtnMayus1.Location = New System.Drawing.Point(10, 160)
        Me.BtnMayus1.Name = "BtnMayus1"
        Me.BtnMayus1.Size = New System.Drawing.Size(85, 45)
        Me.BtnMayus1.TabIndex = 42
        Me.BtnMayus1.Text = "↑ Shift"
        Me.BtnMayus1.UseVisualStyleBackColor = False
        '
        'BtnZ
        '
        Me.BtnZ.BackColor = System.Drawing.Color.White
        Me.BtnZ.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.BtnZ.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnZ.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnZ.ForeColor = System.Drawing.Color.Black
        Me.BtnZ.Location = New System.Drawing.Point(100, 160)
        Me.BtnZ.Name = "BtnZ"
        Me.BtnZ.Size = New System.Drawing.Size(45, 45)
        Me.BtnZ.TabIndex = 43
        Me.BtnZ.Text = "z"
        Me.BtnZ.UseVisualStyleBackColor = False
        '
        'BtnX
        '
        Me.BtnX.BackColor = System.Drawing.Color.White
        Me.BtnX.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.BtnX.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnX.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnX.ForeColor = System.Drawing.Color.Black
        Me.BtnX.Location = New System.Drawing.Point(150, 160)
        Me.BtnX.Name = "BtnX"
        Me.BtnX.Size = New System.Drawing.Size(45, 45)
        Me.BtnX.TabIndex = 44
        Me.BtnX.Text = "x"
        Me.BtnX.UseVisualStyleBackColor = False
        '
        'BtnC
        '
        Me.BtnC.BackColor = System.Drawing.Color.White
        Me.BtnC.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.BtnC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnC.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnC.ForeColor = System.Drawing.Color.Black
        Me.BtnC.Location = New System.Drawing.Point(200, 160)
        Me.BtnC.Name = "BtnC"
        Me.BtnC.Size = New System.Drawing.Size(45, 45)
        Me.BtnC.TabIndex = 45
        Me.BtnC.Text = "c"
        Me.BtnC.UseVisualStyleBackColor = False
        '
        'BtnV
        '
        Me.BtnV.BackColor = System.Drawing.Color.White
        Me.BtnV.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.BtnV.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnV.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnV.ForeColor = System.Drawing.Color.Black
        Me.BtnV.Location = New System.Drawing.Point(250, 160)
        Me.BtnV.Name = "BtnV"
        Me.BtnV.Size = New System.Drawing.Size(45, 45)
        Me.BtnV.TabIndex = 46
        Me.BtnV.Text = "v"
        Me.BtnV.UseVisualStyleBackColor = False
        '
        'BtnB
        '
        Me.BtnB.BackColor = System.Drawing.Color.White
        Me.BtnB.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.BtnB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnB.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnB.ForeColor = System.Drawing.Color.Black
        Me.BtnB.Location = New System.Drawing.Point(300, 160)
        Me.BtnB.Name = "BtnB"
        Me.BtnB.Size = New System.Drawing.Size(45, 45)
        Me.BtnB.TabIndex = 47
        Me.BtnB.Text = "b"
        Me.BtnB.UseVisualStyleBackColor = False
        '
        'BtnN
        '
        Me.BtnN.BackColor = System.Drawing.Color.White
        Me.BtnN.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.BtnN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnN.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnN.ForeColor = System.Drawing.Color.Black
        Me.BtnN.Location = New System.Drawing.Point(350, 160)
        Me.BtnN.Name = "BtnN"
        Me.BtnN.Size = New System.Drawing.Size(45, 45)
        Me.BtnN.TabIndex = 48
        Me.BtnN.Text = "n"
        Me.BtnN.UseVisualStyleBackColor = False
        '
        'BtnM
        '
        Me.BtnM.BackColor = System.Drawing.Color.White
        Me.BtnM.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.BtnM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnM.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnM.ForeColor = System.Drawing.Color.Black
        Me.BtnM.Location = New System.Drawing.Point(400, 160)
        Me.BtnM.Name = "BtnM"
        Me.BtnM.Size = New System.Drawing.Size(45, 45)
        Me.BtnM.TabIndex = 49
        Me.BtnM.Text = "m"
        Me.BtnM.UseVisualStyleBackColor = False
        '
        'BtnComa
        '
        Me.BtnComa.BackColor = System.Drawing.Color.White
        Me.BtnComa.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.BtnComa.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnComa.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnComa.ForeColor = System.Drawing.Color.Black
        Me.BtnComa.Location = New System.Drawing.Point(450, 160)
        Me.BtnComa.Name = "BtnComa"
        Me.BtnComa.Size = New System.Drawing.Size(45, 45)
        Me.BtnComa.TabIndex = 50
        Me.BtnComa.Text = ","
        Me.BtnComa.UseVisualStyleBackColor = False
        '
        'BtnPuntoTxt
        '
        Me.BtnPuntoTxt.BackColor = System.Drawing.Color.White
        Me.BtnPuntoTxt.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.BtnPuntoTxt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnPuntoTxt.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPuntoTxt.ForeColor = System.Drawing.Color.Black
        Me.BtnPuntoTxt.Location = New System.Drawing.Point(500, 160)
        Me.BtnPuntoTxt.Name = "BtnPuntoTxt"
        Me.BtnPuntoTxt.Size = New System.Drawing.Size(45, 45)
        Me.BtnPuntoTxt.TabIndex = 51
        Me.BtnPuntoTxt.Text = "."
        Me.BtnPuntoTxt.UseVisualStyleBackColor = False
        '
        'BtnGuion
        '
        Me.BtnGuion.BackColor = System.Drawing.Color.White
        Me.BtnGuion.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.BtnGuion.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnGuion.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnGuion.ForeColor = System.Drawing.Color.Black
        Me.BtnGuion.Location = New System.Drawing.Point(550, 160)
        Me.BtnGuion.Name = "BtnGuion"
        Me.BtnGuion.Size = New System.Drawing.Size(45, 45)
        Me.BtnGuion.TabIndex = 52
        Me.BtnGuion.Text = "-"
        Me.BtnGuion.UseVisualStyleBackColor = False
        '
        'BtnFlechaArriba
        '
        Me.BtnFlechaArriba.BackColor = System.Drawing.Color.White
        Me.BtnFlechaArriba.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.BtnFlechaArriba.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnFlechaArriba.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnFlechaArriba.ForeColor = System.Drawing.Color.Black
        Me.BtnFlechaArriba.Location = New System.Drawing.Point(600, 160)
        Me.BtnFlechaArriba.Name = "BtnFlechaArriba"
        Me.BtnFlechaArriba.Size = New System.Drawing.Size(45, 45)
        Me.BtnFlechaArriba.TabIndex = 53
        Me.BtnFlechaArriba.Text = "^"
        Me.BtnFlechaArriba.UseVisualStyleBackColor = False
        '
        'BtnMayus2
        '
        Me.BtnMayus2.BackColor = System.Drawing.Color.White
        Me.BtnMayus2.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.BtnMayus2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnMayus2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnMayus2.ForeColor = System.Drawing.Color.Black
        Me.BtnMayus2.Location = New System.Drawing.Point(650, 160)
        Me.BtnMayus2.Name = "BtnMayus2"
        Me.BtnMayus2.Size = New System.Drawing.Size(60, 45)
        Me.BtnMayus2.TabIndex = 54
        Me.BtnMayus2.Text = "↑ Shift"
        Me.BtnMayus2.UseVisualStyleBackColor = False
        '
        'BtnSupr
        '
        Me.BtnSupr.BackColor = System.Drawing.Color.White
        Me.BtnSupr.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.BtnSupr.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnSupr.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSupr.ForeColor = System.Drawing.Color.Black
        Me.BtnSupr.Location = New System.Drawing.Point(715, 160)
        Me.BtnSupr.Name = "BtnSupr"
        Me.BtnSupr.Size = New System.Drawing.Size(45, 45)
        Me.BtnSupr.TabIndex = 55
        Me.BtnSupr.Text = "Supr"
        Me.BtnSupr.UseVisualStyleBackColor = False
        '
        'BtnFn
        '
        Me.BtnFn.BackColor = System.Drawing.Color.White
        Me.BtnFn.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.BtnFn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnFn.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnFn.ForeColor = System.Drawing.Color.Black
        Me.BtnFn.Location = New System.Drawing.Point(10, 210)
        Me.BtnFn.Name = "BtnFn"
        Me.BtnFn.Size = New System.Drawing.Size(40, 45)
        Me.BtnFn.TabIndex = 56
        Me.BtnFn.Text = "Fn"
        Me.BtnFn.UseVisualStyleBackColor = False
        '
        'BtnCtrl1
        '
        Me.BtnCtrl1.BackColor = System.Drawing.Color.White
        Me.BtnCtrl1.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.BtnCtrl1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnCtrl1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCtrl1.ForeColor = System.Drawing.Color.Black
        Me.BtnCtrl1.Location = New System.Drawing.Point(55, 210)
        Me.BtnCtrl1.Name = "BtnCtrl1"
        Me.BtnCtrl1.Size = New System.Drawing.Size(45, 45)
        Me.BtnCtrl1.TabIndex = 57
        Me.BtnCtrl1.Text = "Ctrl"
        Me.BtnCtrl1.UseVisualStyleBackColor = False
        '
        'BtnWin
        '
        Me.BtnWin.BackColor = System.Drawing.Color.White
        Me.BtnWin.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.BtnWin.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnWin.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnWin.ForeColor = System.Drawing.Color.Black
        Me.BtnWin.Location = New System.Drawing.Point(105, 210)
        Me.BtnWin.Name = "BtnWin"
        Me.BtnWin.Size = New System.Drawing.Size(45, 45)
        Me.BtnWin.TabIndex = 58
        Me.BtnWin.Text = "Win"
        Me.BtnWin.UseVisualStyleBackColor = False
        '
        'BtnAlt
        '
        Me.BtnAlt.BackColor = System.Drawing.Color.White
        Me.BtnAlt.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.BtnAlt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnAlt.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnAlt.ForeColor = System.Drawing.Color.Black
        Me.BtnAlt.Location = New System.Drawing.Point(155, 210)
        Me.BtnAlt.Name = "BtnAlt"
        Me.BtnAlt.Size = New System.Drawing.Size(45, 45)
        Me.BtnAlt.TabIndex = 59
        Me.BtnAlt.Text = "Alt"
        Me.BtnAlt.UseVisualStyleBackColor = False
        '
        'BtnEspacio
        '
        Me.BtnEspacio.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.BtnEspacio.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.BtnEspacio.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnEspacio.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnEspacio.ForeColor = System.Drawing.Color.White
        Me.BtnEspacio.Location = New System.Drawing.Point(205, 210)
        Me.BtnEspacio.Name = "BtnEspacio"
        Me.BtnEspacio.Size = New System.Drawing.Size(244, 45)
        Me.BtnEspacio.TabIndex = 60
        Me.BtnEspacio.Text = "Espacio"
        Me.BtnEspacio.UseVisualStyleBackColor = False
        '
        'BtnAltGr
        '
        Me.BtnAltGr.BackColor = System.Drawing.Color.White
        Me.BtnAltGr.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.BtnAltGr.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnAltGr.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnAltGr.ForeColor = System.Drawing.Color.Black
        Me.BtnAltGr.Location = New System.Drawing.Point(455, 210)
        Me.BtnAltGr.Name = "BtnAltGr"
        Me.BtnAltGr.Size = New System.Drawing.Size(45, 45)
        Me.BtnAltGr.TabIndex = 61
        Me.BtnAltGr.Text = "AltGr"
        Me.BtnAltGr.UseVisualStyleBackColor = False
        '
        'BtnCtrl2
        '
        Me.BtnCtrl2.BackColor = System.Drawing.Color.White
        Me.BtnCtrl2.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.BtnCtrl2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnCtrl2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCtrl2.ForeColor = System.Drawing.Color.Black
        Me.BtnCtrl2.Location = New System.Drawing.Point(505, 210)
        Me.BtnCtrl2.Name = "BtnCtrl2"
        Me.BtnCtrl2.Size = New System.Drawing.Size(45, 45)
        Me.BtnCtrl2.TabIndex = 62
        Me.BtnCtrl2.Text = "Ctrl"
        Me.BtnCtrl2.UseVisualStyleBackColor = False
        '
        'BtnFlechaIzquierda
        '
        Me.BtnFlechaIzquierda.BackColor = System.Drawing.Color.White
        Me.BtnFlechaIzquierda.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.BtnFlechaIzquierda.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnFlechaIzquierda.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnFlechaIzquierda.ForeColor = System.Drawing.Color.Black
        Me.BtnFlechaIzquierda.Location = New System.Drawing.Point(554, 210)
        Me.BtnFlechaIzquierda.Name = "BtnFlechaIzquierda"
        Me.BtnFlechaIzquierda.Size = New System.Drawing.Size(45, 45)
        Me.BtnFlechaIzquierda.TabIndex = 63
        Me.BtnFlechaIzquierda.Text = "<"
        Me.BtnFlechaIzquierda.UseVisualStyleBackColor = False
        '
        'BtnFlechaAbajo
        '
        Me.BtnFlechaAbajo.BackColor = System.Drawing.Color.White
        Me.BtnFlechaAbajo.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.BtnFlechaAbajo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnFlechaAbajo.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnFlechaAbajo.ForeColor = System.Drawing.Color.Black
        Me.BtnFlechaAbajo.Location = New System.Drawing.Point(600, 210)
        Me.BtnFlechaAbajo.Name = "BtnFlechaAbajo"
        Me.BtnFlechaAbajo.Size = New System.Drawing.Size(45, 45)
        Me.BtnFlechaAbajo.TabIndex = 64
        Me.BtnFlechaAbajo.Text = "v"
        Me.BtnFlechaAbajo.UseVisualStyleBackColor = False
        '
        'BtnFlechaDerecha
        '
        Me.BtnFlechaDerecha.BackColor = System.Drawing.Color.White
        Me.BtnFlechaDerecha.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.BtnFlechaDerecha.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnFlechaDerecha.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnFlechaDerecha.ForeColor = System.Drawing.Color.Black
        Me.BtnFlechaDerecha.Location = New System.Drawing.Point(646, 210)
        Me.BtnFlechaDerecha.Name = "BtnFlechaDerecha"
        Me.BtnFlechaDerecha.Size = New System.Drawing.Size(45, 45)
        Me.BtnFlechaDerecha.TabIndex = 65
        Me.BtnFlechaDerecha.Text = ">"
        Me.BtnFlechaDerecha.UseVisualStyleBackColor = False
        '
        'BtnMenuContext
        '
        Me.BtnMenuContext.BackColor = System.Drawing.Color.White
        Me.BtnMenuContext.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.BtnMenuContext.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnMenuContext.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnMenuContext.ForeColor = System.Drawing.Color.Black
        Me.BtnMenuContext.Location = New System.Drawing.Point(696, 210)
        Me.BtnMenuContext.Name = "BtnMenuContext"
        Me.BtnMenuContext.Size = New System.Drawing.Size(64, 45)
        Me.BtnMenuContext.TabIndex = 66
        Me.BtnMenuContext.Text = "Menu"
        Me.BtnMenuContext.UseVisualStyleBackColor = False
        '
        'FrmTeclanteFlotante
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(1036, 320)
        Me.Controls.Add(Me.PanelQwerty)
        Me.Controls.Add(Me.PanelNum)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.Name = "FrmTeclanteFlotante"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Teclado en Pantalla"
        Me.PanelNum.ResumeLayout(False)
        Me.ContextMenuPrincipal.ResumeLayout(False)
        Me.PanelQwerty.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelNum As Panel
    Friend WithEvents Btn1 As BotonSinFoco
    Friend WithEvents Btn2 As BotonSinFoco
    Friend WithEvents Btn3 As BotonSinFoco
    Friend WithEvents Btn4 As BotonSinFoco
    Friend WithEvents Btn5 As BotonSinFoco
    Friend WithEvents Btn6 As BotonSinFoco
    Friend WithEvents Btn7 As BotonSinFoco
    Friend WithEvents Btn8 As BotonSinFoco
    Friend WithEvents Btn9 As BotonSinFoco
    Friend WithEvents BtnPunto As BotonSinFoco
    Friend WithEvents Btn0 As BotonSinFoco
    Friend WithEvents BtnBorrarNum As BotonSinFoco
    Friend WithEvents BtnAceptarNum As BotonSinFoco
    Friend WithEvents PanelQwerty As Panel
    Friend WithEvents BtnEsc As BotonSinFoco
    Friend WithEvents BtnGrado As BotonSinFoco
    Friend WithEvents BtnExclam As BotonSinFoco
    Friend WithEvents BtnComillas As BotonSinFoco
    Friend WithEvents BtnHash As BotonSinFoco
    Friend WithEvents BtnDollar As BotonSinFoco
    Friend WithEvents BtnPorcent As BotonSinFoco
    Friend WithEvents BtnAnd As BotonSinFoco
    Friend WithEvents BtnSlash As BotonSinFoco
    Friend WithEvents BtnPar1 As BotonSinFoco
    Friend WithEvents BtnPar2 As BotonSinFoco
    Friend WithEvents BtnIgual As BotonSinFoco
    Friend WithEvents BtnInterr1 As BotonSinFoco
    Friend WithEvents BtnInterr2 As BotonSinFoco
    Friend WithEvents BtnBorrarQwerty As BotonSinFoco
    Friend WithEvents BtnTab As BotonSinFoco
    Friend WithEvents BtnQ As BotonSinFoco
    Friend WithEvents BtnW As BotonSinFoco
    Friend WithEvents BtnE As BotonSinFoco
    Friend WithEvents BtnR As BotonSinFoco
    Friend WithEvents BtnT As BotonSinFoco
    Friend WithEvents BtnY As BotonSinFoco
    Friend WithEvents BtnU As BotonSinFoco
    Friend WithEvents BtnI As BotonSinFoco
    Friend WithEvents BtnO As BotonSinFoco
    Friend WithEvents BtnP As BotonSinFoco
    Friend WithEvents BtnAcento As BotonSinFoco
    Friend WithEvents BtnAsterisco As BotonSinFoco
    Friend WithEvents BtnEnterQwerty As BotonSinFoco
    Friend WithEvents BtnBloqMayus As BotonSinFoco
    Friend WithEvents BtnA As BotonSinFoco
    Friend WithEvents BtnS As BotonSinFoco
    Friend WithEvents BtnD As BotonSinFoco
    Friend WithEvents BtnF As BotonSinFoco
    Friend WithEvents BtnG As BotonSinFoco
    Friend WithEvents BtnH As BotonSinFoco
    Friend WithEvents BtnJ As BotonSinFoco
    Friend WithEvents BtnK As BotonSinFoco
    Friend WithEvents BtnL As BotonSinFoco
    Friend WithEvents BtnNene As BotonSinFoco
    Friend WithEvents BtnCorch1 As BotonSinFoco
    Friend WithEvents BtnCorch2 As BotonSinFoco
    Friend WithEvents BtnMayus1 As BotonSinFoco
    Friend WithEvents BtnZ As BotonSinFoco
    Friend WithEvents BtnX As BotonSinFoco
    Friend WithEvents BtnC As BotonSinFoco
    Friend WithEvents BtnV As BotonSinFoco
    Friend WithEvents BtnB As BotonSinFoco
    Friend WithEvents BtnN As BotonSinFoco
    Friend WithEvents BtnM As BotonSinFoco
    Friend WithEvents BtnComa As BotonSinFoco
    Friend WithEvents BtnPuntoTxt As BotonSinFoco
    Friend WithEvents BtnGuion As BotonSinFoco
    Friend WithEvents BtnFlechaArriba As BotonSinFoco
    Friend WithEvents BtnMayus2 As BotonSinFoco
    Friend WithEvents BtnSupr As BotonSinFoco
    Friend WithEvents BtnFn As BotonSinFoco
    Friend WithEvents BtnCtrl1 As BotonSinFoco
    Friend WithEvents BtnWin As BotonSinFoco
    Friend WithEvents BtnAlt As BotonSinFoco
    Friend WithEvents BtnEspacio As BotonSinFoco
    Friend WithEvents BtnAltGr As BotonSinFoco
    Friend WithEvents BtnCtrl2 As BotonSinFoco
    Friend WithEvents BtnFlechaIzquierda As BotonSinFoco
    Friend WithEvents BtnFlechaAbajo As BotonSinFoco
    Friend WithEvents BtnFlechaDerecha As BotonSinFoco
    Friend WithEvents BtnMenuContext As BotonSinFoco
    Friend WithEvents ContextMenuPrincipal As ContextMenuStrip
    Friend WithEvents ModoCompleto As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents NumPad As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As ToolStripSeparator
End Class
