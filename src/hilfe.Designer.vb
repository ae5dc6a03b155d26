<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class hilfe
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(396, 156)
        Me.Label1.Text = "So benutzen Sie den Widerstandsrechner:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "1. Wählen Sie die Registerkarte für die Art Ihres Widerstands: 2 Ziffern (4 Ringe) oder 3 Ziffern (5 Ringe)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "2. Wählen Sie für jeden Ring seine Farbe." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "3. Klicken Sie auf ""Berechnen""." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "Der Wert erscheint in Rot, mit seiner Einheit daneben; Toleranz und Temperaturkoeffizient stehen neben ihm."
        '
        'hilfe
        '
        Me.ClientSize = New System.Drawing.Size(420, 180)
        Me.Controls.Add(Me.Label1)
        Me.Name = "hilfe"
        Me.Text = "Hilfe"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
