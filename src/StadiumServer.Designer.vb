<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class StadiumServer
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(StadiumServer))
        Me.ComboBoxDefaultStadium = New System.Windows.Forms.ComboBox
        Me.ListBoxStadium = New System.Windows.Forms.ListBox
        Me.GroupBoxDefaultStadium = New System.Windows.Forms.GroupBox
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.Label7 = New System.Windows.Forms.Label
        Me.TextBoxKitserverPfad = New System.Windows.Forms.TextBox
        Me.CheckBoxKitserverPfadOK = New System.Windows.Forms.CheckBox
        Me.ButtonChangeStadium = New System.Windows.Forms.Button
        Me.textBoxPfadausIni = New System.Windows.Forms.TextBox
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.MenuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CloseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ReadMeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PesonlinedeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ModdingwaycomToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.GroupBoxDefaultStadium.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ComboBoxDefaultStadium
        '
        Me.ComboBoxDefaultStadium.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxDefaultStadium.FormattingEnabled = True
        Me.ComboBoxDefaultStadium.Items.AddRange(New Object() {"Konami Stadium", "Estadio Amazonas", "Bristol Mary Stadium", "Estadio Del Palenque", "Mohamed Lewis Stadium", "Ville Marie Stadium", "Anfield Road", "Old Trafford", "Wembley Stadium", "Camp Nou", "Santiago Bernabeu", "Estadio Do Dragao", "Estadio Jose Alvalade", "Estadio Da Luz", "Amsterdam Arena", "El Monumental", "Saitama Stadium 2002", "Stade De France", "Stade Louis II", "Giuseppe Meazza", "San Siro", "Stadio Olimpico"})
        Me.ComboBoxDefaultStadium.Location = New System.Drawing.Point(14, 22)
        Me.ComboBoxDefaultStadium.Name = "ComboBoxDefaultStadium"
        Me.ComboBoxDefaultStadium.Size = New System.Drawing.Size(203, 21)
        Me.ComboBoxDefaultStadium.TabIndex = 0
        '
        'ListBoxStadium
        '
        Me.ListBoxStadium.FormattingEnabled = True
        Me.ListBoxStadium.Items.AddRange(New Object() {"FIFA World Cup 2010 Stadium by PitchBuilder"})
        Me.ListBoxStadium.Location = New System.Drawing.Point(12, 96)
        Me.ListBoxStadium.Name = "ListBoxStadium"
        Me.ListBoxStadium.Size = New System.Drawing.Size(234, 238)
        Me.ListBoxStadium.TabIndex = 2
        '
        'GroupBoxDefaultStadium
        '
        Me.GroupBoxDefaultStadium.Controls.Add(Me.ComboBoxDefaultStadium)
        Me.GroupBoxDefaultStadium.Location = New System.Drawing.Point(12, 29)
        Me.GroupBoxDefaultStadium.Name = "GroupBoxDefaultStadium"
        Me.GroupBoxDefaultStadium.Size = New System.Drawing.Size(234, 56)
        Me.GroupBoxDefaultStadium.TabIndex = 3
        Me.GroupBoxDefaultStadium.TabStop = False
        Me.GroupBoxDefaultStadium.Text = "default Stadium"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 381)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(256, 22)
        Me.StatusStrip1.TabIndex = 4
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ButtonShadow
        Me.Label7.Location = New System.Drawing.Point(12, 387)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(154, 13)
        Me.Label7.TabIndex = 245
        Me.Label7.Text = "Copyright © 2010 by LorroTo"
        '
        'TextBoxKitserverPfad
        '
        Me.TextBoxKitserverPfad.Location = New System.Drawing.Point(436, 34)
        Me.TextBoxKitserverPfad.Name = "TextBoxKitserverPfad"
        Me.TextBoxKitserverPfad.Size = New System.Drawing.Size(60, 21)
        Me.TextBoxKitserverPfad.TabIndex = 246
        '
        'CheckBoxKitserverPfadOK
        '
        Me.CheckBoxKitserverPfadOK.AutoSize = True
        Me.CheckBoxKitserverPfadOK.Location = New System.Drawing.Point(438, 64)
        Me.CheckBoxKitserverPfadOK.Name = "CheckBoxKitserverPfadOK"
        Me.CheckBoxKitserverPfadOK.Size = New System.Drawing.Size(152, 17)
        Me.CheckBoxKitserverPfadOK.TabIndex = 247
        Me.CheckBoxKitserverPfadOK.Text = "CheckBoxKitserverPfadOK"
        Me.CheckBoxKitserverPfadOK.UseVisualStyleBackColor = True
        '
        'ButtonChangeStadium
        '
        Me.ButtonChangeStadium.Location = New System.Drawing.Point(12, 346)
        Me.ButtonChangeStadium.Name = "ButtonChangeStadium"
        Me.ButtonChangeStadium.Size = New System.Drawing.Size(234, 25)
        Me.ButtonChangeStadium.TabIndex = 248
        Me.ButtonChangeStadium.Text = "change Stadium ..."
        Me.ButtonChangeStadium.UseVisualStyleBackColor = True
        '
        'textBoxPfadausIni
        '
        Me.textBoxPfadausIni.Location = New System.Drawing.Point(502, 34)
        Me.textBoxPfadausIni.Name = "textBoxPfadausIni"
        Me.textBoxPfadausIni.Size = New System.Drawing.Size(59, 21)
        Me.textBoxPfadausIni.TabIndex = 249
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuToolStripMenuItem, Me.ReadMeToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(256, 24)
        Me.MenuStrip1.TabIndex = 250
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'MenuToolStripMenuItem
        '
        Me.MenuToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CloseToolStripMenuItem})
        Me.MenuToolStripMenuItem.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuToolStripMenuItem.Name = "MenuToolStripMenuItem"
        Me.MenuToolStripMenuItem.Size = New System.Drawing.Size(49, 20)
        Me.MenuToolStripMenuItem.Text = "Menu"
        '
        'CloseToolStripMenuItem
        '
        Me.CloseToolStripMenuItem.Image = CType(resources.GetObject("CloseToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CloseToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CloseToolStripMenuItem.Name = "CloseToolStripMenuItem"
        Me.CloseToolStripMenuItem.Size = New System.Drawing.Size(168, 38)
        Me.CloseToolStripMenuItem.Text = "Close ..."
        '
        'ReadMeToolStripMenuItem
        '
        Me.ReadMeToolStripMenuItem.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReadMeToolStripMenuItem.Name = "ReadMeToolStripMenuItem"
        Me.ReadMeToolStripMenuItem.Size = New System.Drawing.Size(66, 20)
        Me.ReadMeToolStripMenuItem.Text = "ReadMe "
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutToolStripMenuItem, Me.ToolStripSeparator1, Me.PesonlinedeToolStripMenuItem, Me.ModdingwaycomToolStripMenuItem})
        Me.HelpToolStripMenuItem.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(43, 20)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Image = CType(resources.GetObject("AboutToolStripMenuItem.Image"), System.Drawing.Image)
        Me.AboutToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(186, 38)
        Me.AboutToolStripMenuItem.Text = "About ..."
        '
        'PesonlinedeToolStripMenuItem
        '
        Me.PesonlinedeToolStripMenuItem.Image = CType(resources.GetObject("PesonlinedeToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PesonlinedeToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.PesonlinedeToolStripMenuItem.Name = "PesonlinedeToolStripMenuItem"
        Me.PesonlinedeToolStripMenuItem.Size = New System.Drawing.Size(186, 38)
        Me.PesonlinedeToolStripMenuItem.Text = "pes-online.de"
        '
        'ModdingwaycomToolStripMenuItem
        '
        Me.ModdingwaycomToolStripMenuItem.Image = CType(resources.GetObject("ModdingwaycomToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ModdingwaycomToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ModdingwaycomToolStripMenuItem.Name = "ModdingwaycomToolStripMenuItem"
        Me.ModdingwaycomToolStripMenuItem.Size = New System.Drawing.Size(186, 38)
        Me.ModdingwaycomToolStripMenuItem.Text = "moddingway.com"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(167, 6)
        '
        'StadiumServer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(256, 403)
        Me.Controls.Add(Me.textBoxPfadausIni)
        Me.Controls.Add(Me.ButtonChangeStadium)
        Me.Controls.Add(Me.CheckBoxKitserverPfadOK)
        Me.Controls.Add(Me.TextBoxKitserverPfad)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.GroupBoxDefaultStadium)
        Me.Controls.Add(Me.ListBoxStadium)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "StadiumServer"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Stadium Server 2010"
        Me.GroupBoxDefaultStadium.ResumeLayout(False)
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ComboBoxDefaultStadium As System.Windows.Forms.ComboBox
    Friend WithEvents ListBoxStadium As System.Windows.Forms.ListBox
    Friend WithEvents GroupBoxDefaultStadium As System.Windows.Forms.GroupBox
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TextBoxKitserverPfad As System.Windows.Forms.TextBox
    Friend WithEvents CheckBoxKitserverPfadOK As System.Windows.Forms.CheckBox
    Friend WithEvents ButtonChangeStadium As System.Windows.Forms.Button
    Friend WithEvents textBoxPfadausIni As System.Windows.Forms.TextBox
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents MenuToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CloseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReadMeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PesonlinedeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ModdingwaycomToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
