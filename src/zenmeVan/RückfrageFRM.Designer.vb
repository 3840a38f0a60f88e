Namespace zenmeVan
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RückfrageFRM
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RückfrageFRM))
        Me.LabelÜberschrift = New System.Windows.Forms.Label()
        Me.GroupBoxKommentar = New System.Windows.Forms.GroupBox()
        Me.TextBoxKommentar = New System.Windows.Forms.TextBox()
        Me.GroupBoxEMail = New System.Windows.Forms.GroupBox()
        Me.TextBoxEMail = New System.Windows.Forms.TextBox()
        Me.ButtonSchließen = New System.Windows.Forms.Button()
        Me.CheckBoxDislike = New System.Windows.Forms.CheckBox()
        Me.CheckBoxLike = New System.Windows.Forms.CheckBox()
        Me.GroupBoxKommentar.SuspendLayout()
        Me.GroupBoxEMail.SuspendLayout()
        Me.SuspendLayout()
        '
        'LabelÜberschrift
        '
        Me.LabelÜberschrift.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelÜberschrift.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.LabelÜberschrift.Location = New System.Drawing.Point(20, 23)
        Me.LabelÜberschrift.Name = "LabelÜberschrift"
        Me.LabelÜberschrift.Size = New System.Drawing.Size(545, 42)
        Me.LabelÜberschrift.TabIndex = 0
        Me.LabelÜberschrift.Text = "Ihr Feedback zur ERP-Lösung easyWinArt"
        Me.LabelÜberschrift.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBoxKommentar
        '
        Me.GroupBoxKommentar.Controls.Add(Me.TextBoxKommentar)
        Me.GroupBoxKommentar.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxKommentar.Location = New System.Drawing.Point(17, 187)
        Me.GroupBoxKommentar.Name = "GroupBoxKommentar"
        Me.GroupBoxKommentar.Size = New System.Drawing.Size(551, 213)
        Me.GroupBoxKommentar.TabIndex = 2
        Me.GroupBoxKommentar.TabStop = False
        Me.GroupBoxKommentar.Text = "Kommentar, Anregungen oder Kritik:"
        '
        'TextBoxKommentar
        '
        Me.TextBoxKommentar.AcceptsReturn = True
        Me.TextBoxKommentar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBoxKommentar.Location = New System.Drawing.Point(3, 25)
        Me.TextBoxKommentar.Multiline = True
        Me.TextBoxKommentar.Name = "TextBoxKommentar"
        Me.TextBoxKommentar.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBoxKommentar.Size = New System.Drawing.Size(545, 185)
        Me.TextBoxKommentar.TabIndex = 0
        '
        'GroupBoxEMail
        '
        Me.GroupBoxEMail.Controls.Add(Me.TextBoxEMail)
        Me.GroupBoxEMail.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxEMail.Location = New System.Drawing.Point(17, 416)
        Me.GroupBoxEMail.Name = "GroupBoxEMail"
        Me.GroupBoxEMail.Size = New System.Drawing.Size(551, 66)
        Me.GroupBoxEMail.TabIndex = 2
        Me.GroupBoxEMail.TabStop = False
        Me.GroupBoxEMail.Text = "E-Mail-Adresse (optional):"
        '
        'TextBoxEMail
        '
        Me.TextBoxEMail.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBoxEMail.Location = New System.Drawing.Point(3, 25)
        Me.TextBoxEMail.Name = "TextBoxEMail"
        Me.TextBoxEMail.Size = New System.Drawing.Size(545, 29)
        Me.TextBoxEMail.TabIndex = 0
        '
        'ButtonSchließen
        '
        Me.ButtonSchließen.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonSchließen.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ButtonSchließen.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.ButtonSchließen.Image = Global.My.Resources.Resources._exit
        Me.ButtonSchließen.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonSchließen.Location = New System.Drawing.Point(409, 495)
        Me.ButtonSchließen.Name = "ButtonSchließen"
        Me.ButtonSchließen.Size = New System.Drawing.Size(159, 46)
        Me.ButtonSchließen.TabIndex = 4
        Me.ButtonSchließen.Text = "Schließen"
        Me.ButtonSchließen.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonSchließen.UseVisualStyleBackColor = True
        '
        'CheckBoxDislike
        '
        Me.CheckBoxDislike.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBoxDislike.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxDislike.Image = Global.My.Resources.Resources.emoticon_sad
        Me.CheckBoxDislike.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.CheckBoxDislike.Location = New System.Drawing.Point(303, 99)
        Me.CheckBoxDislike.Name = "CheckBoxDislike"
        Me.CheckBoxDislike.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.CheckBoxDislike.Size = New System.Drawing.Size(265, 57)
        Me.CheckBoxDislike.TabIndex = 3
        Me.CheckBoxDislike.Text = "Mich stört etwas!"
        Me.CheckBoxDislike.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBoxDislike.UseVisualStyleBackColor = True
        '
        'CheckBoxLike
        '
        Me.CheckBoxLike.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBoxLike.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxLike.Image = Global.My.Resources.Resources.emoticon_smile
        Me.CheckBoxLike.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.CheckBoxLike.Location = New System.Drawing.Point(17, 99)
        Me.CheckBoxLike.Name = "CheckBoxLike"
        Me.CheckBoxLike.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.CheckBoxLike.Size = New System.Drawing.Size(265, 57)
        Me.CheckBoxLike.TabIndex = 3
        Me.CheckBoxLike.Text = "easyWinArt gefällt mir!"
        Me.CheckBoxLike.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBoxLike.UseVisualStyleBackColor = True
        '
        'RückfrageFRM
        '
        Me.AcceptButton = Me.ButtonSchließen
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(588, 553)
        Me.Controls.Add(Me.ButtonSchließen)
        Me.Controls.Add(Me.CheckBoxDislike)
        Me.Controls.Add(Me.CheckBoxLike)
        Me.Controls.Add(Me.GroupBoxEMail)
        Me.Controls.Add(Me.GroupBoxKommentar)
        Me.Controls.Add(Me.LabelÜberschrift)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(604, 592)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(604, 592)
        Me.Name = "RückfrageFRM"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ihr Feedback zu easyWinArt"
        Me.GroupBoxKommentar.ResumeLayout(False)
        Me.GroupBoxKommentar.PerformLayout()
        Me.GroupBoxEMail.ResumeLayout(False)
        Me.GroupBoxEMail.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents LabelÜberschrift As Label
    Friend WithEvents GroupBoxKommentar As GroupBox
    Friend WithEvents TextBoxKommentar As TextBox
    Friend WithEvents CheckBoxLike As CheckBox
    Friend WithEvents CheckBoxDislike As CheckBox
    Friend WithEvents GroupBoxEMail As GroupBox
    Friend WithEvents TextBoxEMail As TextBox
    Friend WithEvents ButtonSchließen As Button
End Class
End Namespace
