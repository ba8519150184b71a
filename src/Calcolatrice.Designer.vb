<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Calcolatrice
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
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

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Calcolatrice))
        Me.Numeri = New Bunifu.Framework.UI.BunifuMaterialTextbox()
        Me.Uno = New System.Windows.Forms.Button()
        Me.Due = New System.Windows.Forms.Button()
        Me.tre = New System.Windows.Forms.Button()
        Me.quattro = New System.Windows.Forms.Button()
        Me.cinque = New System.Windows.Forms.Button()
        Me.sei = New System.Windows.Forms.Button()
        Me.sette = New System.Windows.Forms.Button()
        Me.otto = New System.Windows.Forms.Button()
        Me.nove = New System.Windows.Forms.Button()
        Me.zero = New System.Windows.Forms.Button()
        Me.cancella = New System.Windows.Forms.Button()
        Me.Piu = New System.Windows.Forms.Button()
        Me.meno = New System.Windows.Forms.Button()
        Me.per = New System.Windows.Forms.Button()
        Me.diviso = New System.Windows.Forms.Button()
        Me.Uguale = New System.Windows.Forms.Button()
        Me.BunifuThinButton21 = New Bunifu.Framework.UI.BunifuThinButton2()
        Me.SuspendLayout()
        '
        'Numeri
        '
        Me.Numeri.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Numeri.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Numeri.Font = New System.Drawing.Font("Orbitron", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Numeri.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Numeri.HintForeColor = System.Drawing.Color.Red
        Me.Numeri.HintText = ""
        Me.Numeri.isPassword = False
        Me.Numeri.LineFocusedColor = System.Drawing.Color.DarkRed
        Me.Numeri.LineIdleColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Numeri.LineMouseHoverColor = System.Drawing.Color.DarkRed
        Me.Numeri.LineThickness = 4
        Me.Numeri.Location = New System.Drawing.Point(42, 17)
        Me.Numeri.Margin = New System.Windows.Forms.Padding(8, 6, 8, 6)
        Me.Numeri.Name = "Numeri"
        Me.Numeri.Size = New System.Drawing.Size(267, 49)
        Me.Numeri.TabIndex = 2
        Me.Numeri.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        '
        'Uno
        '
        Me.Uno.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Uno.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Uno.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Uno.Font = New System.Drawing.Font("Orbitron", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Uno.Location = New System.Drawing.Point(42, 97)
        Me.Uno.Name = "Uno"
        Me.Uno.Size = New System.Drawing.Size(85, 85)
        Me.Uno.TabIndex = 3
        Me.Uno.Text = "1"
        Me.Uno.UseVisualStyleBackColor = False
        '
        'Due
        '
        Me.Due.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Due.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Due.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Due.Font = New System.Drawing.Font("Orbitron", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Due.Location = New System.Drawing.Point(133, 97)
        Me.Due.Name = "Due"
        Me.Due.Size = New System.Drawing.Size(85, 85)
        Me.Due.TabIndex = 4
        Me.Due.Text = "2"
        Me.Due.UseVisualStyleBackColor = False
        '
        'tre
        '
        Me.tre.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.tre.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.tre.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.tre.Font = New System.Drawing.Font("Orbitron", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tre.Location = New System.Drawing.Point(224, 97)
        Me.tre.Name = "tre"
        Me.tre.Size = New System.Drawing.Size(85, 85)
        Me.tre.TabIndex = 5
        Me.tre.Text = "3"
        Me.tre.UseVisualStyleBackColor = False
        '
        'quattro
        '
        Me.quattro.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.quattro.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.quattro.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.quattro.Font = New System.Drawing.Font("Orbitron", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.quattro.Location = New System.Drawing.Point(42, 188)
        Me.quattro.Name = "quattro"
        Me.quattro.Size = New System.Drawing.Size(85, 85)
        Me.quattro.TabIndex = 6
        Me.quattro.Text = "4"
        Me.quattro.UseVisualStyleBackColor = False
        '
        'cinque
        '
        Me.cinque.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.cinque.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.cinque.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cinque.Font = New System.Drawing.Font("Orbitron", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cinque.Location = New System.Drawing.Point(133, 188)
        Me.cinque.Name = "cinque"
        Me.cinque.Size = New System.Drawing.Size(85, 85)
        Me.cinque.TabIndex = 7
        Me.cinque.Text = "5"
        Me.cinque.UseVisualStyleBackColor = False
        '
        'sei
        '
        Me.sei.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.sei.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sei.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.sei.Font = New System.Drawing.Font("Orbitron", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sei.Location = New System.Drawing.Point(224, 188)
        Me.sei.Name = "sei"
        Me.sei.Size = New System.Drawing.Size(85, 85)
        Me.sei.TabIndex = 8
        Me.sei.Text = "6"
        Me.sei.UseVisualStyleBackColor = False
        '
        'sette
        '
        Me.sette.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.sette.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sette.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.sette.Font = New System.Drawing.Font("Orbitron", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sette.Location = New System.Drawing.Point(42, 279)
        Me.sette.Name = "sette"
        Me.sette.Size = New System.Drawing.Size(85, 85)
        Me.sette.TabIndex = 9
        Me.sette.Text = "7"
        Me.sette.UseVisualStyleBackColor = False
        '
        'otto
        '
        Me.otto.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.otto.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.otto.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.otto.Font = New System.Drawing.Font("Orbitron", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.otto.Location = New System.Drawing.Point(133, 279)
        Me.otto.Name = "otto"
        Me.otto.Size = New System.Drawing.Size(85, 85)
        Me.otto.TabIndex = 10
        Me.otto.Text = "8"
        Me.otto.UseVisualStyleBackColor = False
        '
        'nove
        '
        Me.nove.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nove.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.nove.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.nove.Font = New System.Drawing.Font("Orbitron", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nove.Location = New System.Drawing.Point(224, 279)
        Me.nove.Name = "nove"
        Me.nove.Size = New System.Drawing.Size(85, 85)
        Me.nove.TabIndex = 11
        Me.nove.Text = "9"
        Me.nove.UseVisualStyleBackColor = False
        '
        'zero
        '
        Me.zero.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.zero.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.zero.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.zero.Font = New System.Drawing.Font("Orbitron", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.zero.Location = New System.Drawing.Point(42, 370)
        Me.zero.Name = "zero"
        Me.zero.Size = New System.Drawing.Size(85, 85)
        Me.zero.TabIndex = 12
        Me.zero.Text = "0"
        Me.zero.UseVisualStyleBackColor = False
        '
        'cancella
        '
        Me.cancella.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.cancella.BackColor = System.Drawing.Color.Red
        Me.cancella.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cancella.Font = New System.Drawing.Font("Orbitron", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cancella.Location = New System.Drawing.Point(320, 14)
        Me.cancella.Name = "cancella"
        Me.cancella.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cancella.Size = New System.Drawing.Size(85, 52)
        Me.cancella.TabIndex = 13
        Me.cancella.Text = "C"
        Me.cancella.UseVisualStyleBackColor = False
        '
        'Piu
        '
        Me.Piu.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Piu.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Piu.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Piu.Font = New System.Drawing.Font("Orbitron", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Piu.Location = New System.Drawing.Point(320, 97)
        Me.Piu.Name = "Piu"
        Me.Piu.Size = New System.Drawing.Size(85, 85)
        Me.Piu.TabIndex = 14
        Me.Piu.Text = "+"
        Me.Piu.UseVisualStyleBackColor = False
        '
        'meno
        '
        Me.meno.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.meno.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.meno.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.meno.Font = New System.Drawing.Font("Orbitron", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.meno.Location = New System.Drawing.Point(320, 188)
        Me.meno.Name = "meno"
        Me.meno.Size = New System.Drawing.Size(85, 85)
        Me.meno.TabIndex = 15
        Me.meno.Text = "-"
        Me.meno.UseVisualStyleBackColor = False
        '
        'per
        '
        Me.per.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.per.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.per.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.per.Font = New System.Drawing.Font("Orbitron", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.per.Location = New System.Drawing.Point(320, 279)
        Me.per.Name = "per"
        Me.per.Size = New System.Drawing.Size(85, 85)
        Me.per.TabIndex = 16
        Me.per.Text = "×"
        Me.per.UseVisualStyleBackColor = False
        '
        'diviso
        '
        Me.diviso.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.diviso.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.diviso.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.diviso.Font = New System.Drawing.Font("Orbitron", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.diviso.Location = New System.Drawing.Point(320, 370)
        Me.diviso.Name = "diviso"
        Me.diviso.Size = New System.Drawing.Size(85, 85)
        Me.diviso.TabIndex = 17
        Me.diviso.Text = "÷"
        Me.diviso.UseVisualStyleBackColor = False
        '
        'Uguale
        '
        Me.Uguale.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Uguale.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Uguale.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Uguale.Font = New System.Drawing.Font("Orbitron", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Uguale.ForeColor = System.Drawing.Color.Black
        Me.Uguale.Location = New System.Drawing.Point(133, 370)
        Me.Uguale.Name = "Uguale"
        Me.Uguale.Size = New System.Drawing.Size(176, 85)
        Me.Uguale.TabIndex = 18
        Me.Uguale.Text = "="
        Me.Uguale.UseVisualStyleBackColor = False
        '
        'BunifuThinButton21
        '
        Me.BunifuThinButton21.ActiveBorderThickness = 1
        Me.BunifuThinButton21.ActiveCornerRadius = 20
        Me.BunifuThinButton21.ActiveFillColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.BunifuThinButton21.ActiveForecolor = System.Drawing.Color.White
        Me.BunifuThinButton21.ActiveLineColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.BunifuThinButton21.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BunifuThinButton21.BackColor = System.Drawing.Color.Black
        Me.BunifuThinButton21.BackgroundImage = CType(resources.GetObject("BunifuThinButton21.BackgroundImage"), System.Drawing.Image)
        Me.BunifuThinButton21.ButtonText = "Calcoli Decimali"
        Me.BunifuThinButton21.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BunifuThinButton21.Font = New System.Drawing.Font("Orbitron", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BunifuThinButton21.ForeColor = System.Drawing.Color.SeaGreen
        Me.BunifuThinButton21.IdleBorderThickness = 1
        Me.BunifuThinButton21.IdleCornerRadius = 20
        Me.BunifuThinButton21.IdleFillColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.BunifuThinButton21.IdleForecolor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.BunifuThinButton21.IdleLineColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.BunifuThinButton21.Location = New System.Drawing.Point(42, 463)
        Me.BunifuThinButton21.Margin = New System.Windows.Forms.Padding(5)
        Me.BunifuThinButton21.Name = "BunifuThinButton21"
        Me.BunifuThinButton21.Size = New System.Drawing.Size(363, 78)
        Me.BunifuThinButton21.TabIndex = 19
        Me.BunifuThinButton21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Calcolatrice
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(446, 556)
        Me.Controls.Add(Me.BunifuThinButton21)
        Me.Controls.Add(Me.Uguale)
        Me.Controls.Add(Me.diviso)
        Me.Controls.Add(Me.per)
        Me.Controls.Add(Me.meno)
        Me.Controls.Add(Me.Piu)
        Me.Controls.Add(Me.cancella)
        Me.Controls.Add(Me.zero)
        Me.Controls.Add(Me.nove)
        Me.Controls.Add(Me.otto)
        Me.Controls.Add(Me.sette)
        Me.Controls.Add(Me.sei)
        Me.Controls.Add(Me.cinque)
        Me.Controls.Add(Me.quattro)
        Me.Controls.Add(Me.tre)
        Me.Controls.Add(Me.Due)
        Me.Controls.Add(Me.Uno)
        Me.Controls.Add(Me.Numeri)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Calcolatrice"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Calcolatrice"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Numeri As Bunifu.Framework.UI.BunifuMaterialTextbox
    Friend WithEvents Uno As Button
    Friend WithEvents Due As Button
    Friend WithEvents tre As Button
    Friend WithEvents quattro As Button
    Friend WithEvents cinque As Button
    Friend WithEvents sei As Button
    Friend WithEvents sette As Button
    Friend WithEvents otto As Button
    Friend WithEvents nove As Button
    Friend WithEvents zero As Button
    Friend WithEvents cancella As Button
    Friend WithEvents Piu As Button
    Friend WithEvents meno As Button
    Friend WithEvents per As Button
    Friend WithEvents diviso As Button
    Friend WithEvents Uguale As Button
    Friend WithEvents BunifuThinButton21 As Bunifu.Framework.UI.BunifuThinButton2
End Class
