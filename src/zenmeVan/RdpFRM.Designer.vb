Namespace zenmeVan
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RdpFRM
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RdpFRM))
        Me.AxMsRdpClient = New AxMSTSCLib.AxMsRdpClient2()
        Me.SuspendLayout()
        '
        'AxMsRdpClient
        '
        Me.AxMsRdpClient.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AxMsRdpClient.Location = New System.Drawing.Point(0, 0)
        Me.AxMsRdpClient.Name = "AxMsRdpClient"
        Me.AxMsRdpClient.Size = New System.Drawing.Size(1024, 768)
        Me.AxMsRdpClient.TabIndex = 0
        '
        'RdpFRM
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1024, 768)
        Me.Controls.Add(Me.AxMsRdpClient)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "RdpFRM"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "zentaRa-Demoraum - Live-Demo"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents AxMsRdpClient As AxMSTSCLib.AxMsRdpClient2
End Class
End Namespace
