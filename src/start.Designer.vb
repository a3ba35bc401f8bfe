<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class start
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
        Me.LabelPfad = New System.Windows.Forms.Label
        Me.TextBoxPfad = New System.Windows.Forms.TextBox
        Me.ButtonOK = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'LabelPfad
        '
        Me.LabelPfad.AutoSize = True
        Me.LabelPfad.Location = New System.Drawing.Point(12, 15)
        Me.LabelPfad.Name = "LabelPfad"
        Me.LabelPfad.Size = New System.Drawing.Size(214, 13)
        Me.LabelPfad.TabIndex = 0
        Me.LabelPfad.Text = "Folder of the game's stadium files:"
        '
        'TextBoxPfad
        '
        Me.TextBoxPfad.Location = New System.Drawing.Point(15, 34)
        Me.TextBoxPfad.Name = "TextBoxPfad"
        Me.TextBoxPfad.Size = New System.Drawing.Size(300, 21)
        Me.TextBoxPfad.TabIndex = 1
        '
        'ButtonOK
        '
        Me.ButtonOK.Location = New System.Drawing.Point(240, 64)
        Me.ButtonOK.Name = "ButtonOK"
        Me.ButtonOK.Size = New System.Drawing.Size(75, 25)
        Me.ButtonOK.TabIndex = 2
        Me.ButtonOK.Text = "OK"
        Me.ButtonOK.UseVisualStyleBackColor = True
        '
        'start
        '
        Me.AcceptButton = Me.ButtonOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(327, 101)
        Me.Controls.Add(Me.ButtonOK)
        Me.Controls.Add(Me.TextBoxPfad)
        Me.Controls.Add(Me.LabelPfad)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "start"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Stadium Server 2010"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabelPfad As System.Windows.Forms.Label
    Friend WithEvents TextBoxPfad As System.Windows.Forms.TextBox
    Friend WithEvents ButtonOK As System.Windows.Forms.Button

End Class
