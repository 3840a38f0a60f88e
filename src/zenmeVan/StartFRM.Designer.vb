Namespace zenmeVan
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class StartFRM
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(StartFRM))
        Me.ButtonExit = New System.Windows.Forms.Button()
        Me.Logo = New System.Windows.Forms.PictureBox()
        Me.LabelLiveDomo = New System.Windows.Forms.Label()
        Me.LabelCopyright = New System.Windows.Forms.Label()
        Me.LabelURL = New System.Windows.Forms.Label()
        Me.ButtonStart = New System.Windows.Forms.Button()
        CType(Me.Logo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ButtonExit
        '
        Me.ButtonExit.Location = New System.Drawing.Point(226, 177)
        Me.ButtonExit.Name = "ButtonExit"
        Me.ButtonExit.Size = New System.Drawing.Size(95, 23)
        Me.ButtonExit.TabIndex = 0
        Me.ButtonExit.Text = "Exit"
        Me.ButtonExit.UseVisualStyleBackColor = True
        '
        'Logo
        '
        Me.Logo.Image = Global.My.Resources.Resources.ewalogo_300
        Me.Logo.Location = New System.Drawing.Point(12, 12)
        Me.Logo.Name = "Logo"
        Me.Logo.Size = New System.Drawing.Size(310, 76)
        Me.Logo.TabIndex = 1
        Me.Logo.TabStop = False
        '
        'LabelLiveDomo
        '
        Me.LabelLiveDomo.AutoSize = True
        Me.LabelLiveDomo.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelLiveDomo.ForeColor = System.Drawing.SystemColors.AppWorkspace
        Me.LabelLiveDomo.Location = New System.Drawing.Point(31, 106)
        Me.LabelLiveDomo.Name = "LabelLiveDomo"
        Me.LabelLiveDomo.Size = New System.Drawing.Size(266, 39)
        Me.LabelLiveDomo.TabIndex = 2
        Me.LabelLiveDomo.Text = "Live-Demoraum"
        '
        'LabelCopyright
        '
        Me.LabelCopyright.AutoSize = True
        Me.LabelCopyright.Location = New System.Drawing.Point(12, 221)
        Me.LabelCopyright.Name = "LabelCopyright"
        Me.LabelCopyright.Size = New System.Drawing.Size(39, 13)
        Me.LabelCopyright.TabIndex = 2
        Me.LabelCopyright.Text = "Label1"
        '
        'LabelURL
        '
        Me.LabelURL.AutoSize = True
        Me.LabelURL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LabelURL.ForeColor = System.Drawing.Color.Blue
        Me.LabelURL.Location = New System.Drawing.Point(223, 221)
        Me.LabelURL.Name = "LabelURL"
        Me.LabelURL.Size = New System.Drawing.Size(99, 13)
        Me.LabelURL.TabIndex = 2
        Me.LabelURL.Text = "www.zentara.de"
        '
        'ButtonStart
        '
        Me.ButtonStart.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonStart.Location = New System.Drawing.Point(12, 177)
        Me.ButtonStart.Name = "ButtonStart"
        Me.ButtonStart.Size = New System.Drawing.Size(160, 23)
        Me.ButtonStart.TabIndex = 0
        Me.ButtonStart.Text = "Start"
        Me.ButtonStart.UseVisualStyleBackColor = True
        '
        'StartFRM
        '
        Me.AcceptButton = Me.ButtonExit
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Window
        Me.CancelButton = Me.ButtonExit
        Me.ClientSize = New System.Drawing.Size(333, 243)
        Me.Controls.Add(Me.LabelURL)
        Me.Controls.Add(Me.LabelCopyright)
        Me.Controls.Add(Me.LabelLiveDomo)
        Me.Controls.Add(Me.Logo)
        Me.Controls.Add(Me.ButtonStart)
        Me.Controls.Add(Me.ButtonExit)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "StartFRM"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "zentaRa-Demoraum"
        CType(Me.Logo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents ButtonExit As Button
    Friend WithEvents Logo As PictureBox
    Friend WithEvents LabelLiveDomo As Label
    Friend WithEvents LabelCopyright As Label
    Friend WithEvents LabelURL As Label
    Friend WithEvents ButtonStart As Button
End Class
End Namespace
