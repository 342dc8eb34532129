<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RadioplayerInformationen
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Senderinformation = New System.Windows.Forms.Label()
        Me.Aktualisieren = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'Senderinformation
        '
        Me.Senderinformation.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Senderinformation.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Senderinformation.ForeColor = System.Drawing.Color.Gold
        Me.Senderinformation.Location = New System.Drawing.Point(0, 0)
        Me.Senderinformation.Name = "Senderinformation"
        Me.Senderinformation.Size = New System.Drawing.Size(404, 159)
        Me.Senderinformation.TabIndex = 0
        '
        'Aktualisieren
        '
        Me.Aktualisieren.Enabled = True
        Me.Aktualisieren.Interval = 500
        '
        'RadioplayerInformationen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(404, 159)
        Me.Controls.Add(Me.Senderinformation)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "RadioplayerInformationen"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Radioplayer Informationen"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Senderinformation As System.Windows.Forms.Label
    Friend WithEvents Aktualisieren As System.Windows.Forms.Timer
End Class
