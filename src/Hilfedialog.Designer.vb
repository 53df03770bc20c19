<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Hilfedialog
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
        Me.LabelHilfe = New System.Windows.Forms.Label()
        Me.Schliessen_Button = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'LabelHilfe
        '
        Me.LabelHilfe.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelHilfe.Location = New System.Drawing.Point(12, 12)
        Me.LabelHilfe.Name = "LabelHilfe"
        Me.LabelHilfe.Size = New System.Drawing.Size(460, 250)
        Me.LabelHilfe.TabIndex = 0
        Me.LabelHilfe.Text = "1. Die Größe von Werkstück A und Werkstück B in mm eingeben, bei runden Werkstücken den Durchmesser." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2. Für jedes Werkstück die Spannart wählen: konventionelle Spannung für parallele, vorbearbeitete Flächen oder Rohteilspannung (Gripp)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "3. Runde Werkstücke mit ""rundes Werkstück"" kennzeichnen; sie werden immer gegrippt." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "4. Unter ""vorhandene Backen"" die Backen ankreuzen, die zur Verfügung stehen. Ohne Auswahl wird mit den Standardbacken gerechnet." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "5. ""Spannweiten berechnen"" klicken." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "6. Mit ""nächste"" und ""vorherige"" durch die Einspannmöglichkeiten blättern; ""vorherige"" auf der ersten führt zur Eingabe zurück." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "7. Die Spannweitenverstellung auf den angezeigten Wert einstellen; der rote Punkt zeigt die Stellung an der Einstellschraube." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "8. Menü > Drucken druckt die angezeigte Einspannmöglichkeit, Menü > Neu beginnt eine neue Berechnung."
        '
        'Schliessen_Button
        '
        Me.Schliessen_Button.Location = New System.Drawing.Point(387, 270)
        Me.Schliessen_Button.Name = "Schliessen_Button"
        Me.Schliessen_Button.Size = New System.Drawing.Size(85, 23)
        Me.Schliessen_Button.TabIndex = 1
        Me.Schliessen_Button.Text = "Schließen"
        '
        'Hilfedialog
        '
        Me.AcceptButton = Me.Schliessen_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(484, 305)
        Me.Controls.Add(Me.LabelHilfe)
        Me.Controls.Add(Me.Schliessen_Button)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Hilfedialog"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Hilfe"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LabelHilfe As System.Windows.Forms.Label
    Friend WithEvents Schliessen_Button As System.Windows.Forms.Button

End Class
