<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBenutzeroberflaeche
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
        Me.lblSqlVerbindung = New System.Windows.Forms.Label()
        Me.tbxSqlVerbindung = New System.Windows.Forms.TextBox()
        Me.lblSqlAnweisung = New System.Windows.Forms.Label()
        Me.lblRdlSpeicherort = New System.Windows.Forms.Label()
        Me.lblServerSpeicherort = New System.Windows.Forms.Label()
        Me.lblBerichtname = New System.Windows.Forms.Label()
        Me.tbxSqlAnweisung = New System.Windows.Forms.TextBox()
        Me.tbxRdlSpeicherort = New System.Windows.Forms.TextBox()
        Me.tbxServerSpeicherort = New System.Windows.Forms.TextBox()
        Me.tbxBerichtname = New System.Windows.Forms.TextBox()
        Me.btnRdlErstellen = New System.Windows.Forms.Button()
        Me.btnWeitergeben = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lblSqlVerbindung
        '
        Me.lblSqlVerbindung.AutoSize = True
        Me.lblSqlVerbindung.Location = New System.Drawing.Point(40, 13)
        Me.lblSqlVerbindung.Name = "lblSqlVerbindung"
        Me.lblSqlVerbindung.Size = New System.Drawing.Size(203, 13)
        Me.lblSqlVerbindung.TabIndex = 0
        Me.lblSqlVerbindung.Text = "Verbindungszeichenfolge zur Datenquelle"
        '
        'tbxSqlVerbindung
        '
        Me.tbxSqlVerbindung.Location = New System.Drawing.Point(33, 41)
        Me.tbxSqlVerbindung.Name = "tbxSqlVerbindung"
        Me.tbxSqlVerbindung.Size = New System.Drawing.Size(437, 20)
        Me.tbxSqlVerbindung.TabIndex = 1
        Me.tbxSqlVerbindung.Text = "workstation id=localhost;integrated security=SSPI;initial catalog=AdventureWorks" & _
            ""
        '
        'lblSqlAnweisung
        '
        Me.lblSqlAnweisung.AutoSize = True
        Me.lblSqlAnweisung.Location = New System.Drawing.Point(33, 78)
        Me.lblSqlAnweisung.Name = "lblSqlAnweisung"
        Me.lblSqlAnweisung.Size = New System.Drawing.Size(428, 13)
        Me.lblSqlAnweisung.TabIndex = 2
        Me.lblSqlAnweisung.Text = "SQL-Anweisung zur Abfrage der Daten, für die die Berichtsdefinition generiert wer" & _
            "den soll:"
        '
        'lblRdlSpeicherort
        '
        Me.lblRdlSpeicherort.AutoSize = True
        Me.lblRdlSpeicherort.Location = New System.Drawing.Point(33, 139)
        Me.lblRdlSpeicherort.Name = "lblRdlSpeicherort"
        Me.lblRdlSpeicherort.Size = New System.Drawing.Size(284, 13)
        Me.lblRdlSpeicherort.TabIndex = 3
        Me.lblRdlSpeicherort.Text = "Speicherort für die Berichtsdefiniton im lokalen Dateisystem"
        '
        'lblServerSpeicherort
        '
        Me.lblServerSpeicherort.AutoSize = True
        Me.lblServerSpeicherort.Location = New System.Drawing.Point(36, 189)
        Me.lblServerSpeicherort.Name = "lblServerSpeicherort"
        Me.lblServerSpeicherort.Size = New System.Drawing.Size(259, 13)
        Me.lblServerSpeicherort.TabIndex = 4
        Me.lblServerSpeicherort.Text = "Speicherort für die Berichtsdefinition im Berichtsserver"
        '
        'lblBerichtname
        '
        Me.lblBerichtname.AutoSize = True
        Me.lblBerichtname.Location = New System.Drawing.Point(36, 243)
        Me.lblBerichtname.Name = "lblBerichtname"
        Me.lblBerichtname.Size = New System.Drawing.Size(265, 13)
        Me.lblBerichtname.TabIndex = 5
        Me.lblBerichtname.Text = "Berichtsname wie er am Berichtsserver erscheinen soll:"
        '
        'tbxSqlAnweisung
        '
        Me.tbxSqlAnweisung.Location = New System.Drawing.Point(33, 105)
        Me.tbxSqlAnweisung.Name = "tbxSqlAnweisung"
        Me.tbxSqlAnweisung.Size = New System.Drawing.Size(437, 20)
        Me.tbxSqlAnweisung.TabIndex = 6
        Me.tbxSqlAnweisung.Text = "SELECT * FROM Person.Contact"
        '
        'tbxRdlSpeicherort
        '
        Me.tbxRdlSpeicherort.Location = New System.Drawing.Point(33, 155)
        Me.tbxRdlSpeicherort.Name = "tbxRdlSpeicherort"
        Me.tbxRdlSpeicherort.Size = New System.Drawing.Size(437, 20)
        Me.tbxRdlSpeicherort.TabIndex = 7
        Me.tbxRdlSpeicherort.Text = "C:\rdltest\RdlTestReport.rdl"
        '
        'tbxServerSpeicherort
        '
        Me.tbxServerSpeicherort.Location = New System.Drawing.Point(33, 206)
        Me.tbxServerSpeicherort.Name = "tbxServerSpeicherort"
        Me.tbxServerSpeicherort.Size = New System.Drawing.Size(437, 20)
        Me.tbxServerSpeicherort.TabIndex = 8
        Me.tbxServerSpeicherort.Text = "/AdventureWorks 2008R2"
        '
        'tbxBerichtname
        '
        Me.tbxBerichtname.Location = New System.Drawing.Point(33, 272)
        Me.tbxBerichtname.Name = "tbxBerichtname"
        Me.tbxBerichtname.Size = New System.Drawing.Size(437, 20)
        Me.tbxBerichtname.TabIndex = 9
        Me.tbxBerichtname.Text = "RdlBericht"
        '
        'btnRdlErstellen
        '
        Me.btnRdlErstellen.Location = New System.Drawing.Point(110, 323)
        Me.btnRdlErstellen.Name = "btnRdlErstellen"
        Me.btnRdlErstellen.Size = New System.Drawing.Size(109, 23)
        Me.btnRdlErstellen.TabIndex = 10
        Me.btnRdlErstellen.Text = "RDL erstellen"
        Me.btnRdlErstellen.UseVisualStyleBackColor = True
        '
        'btnWeitergeben
        '
        Me.btnWeitergeben.Location = New System.Drawing.Point(295, 323)
        Me.btnWeitergeben.Name = "btnWeitergeben"
        Me.btnWeitergeben.Size = New System.Drawing.Size(133, 23)
        Me.btnWeitergeben.TabIndex = 11
        Me.btnWeitergeben.Text = "Bericht weitergeben"
        Me.btnWeitergeben.UseVisualStyleBackColor = True
        '
        'frmBenutzeroberflaeche
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(493, 378)
        Me.Controls.Add(Me.btnWeitergeben)
        Me.Controls.Add(Me.btnRdlErstellen)
        Me.Controls.Add(Me.tbxBerichtname)
        Me.Controls.Add(Me.tbxServerSpeicherort)
        Me.Controls.Add(Me.tbxRdlSpeicherort)
        Me.Controls.Add(Me.tbxSqlAnweisung)
        Me.Controls.Add(Me.lblBerichtname)
        Me.Controls.Add(Me.lblServerSpeicherort)
        Me.Controls.Add(Me.lblRdlSpeicherort)
        Me.Controls.Add(Me.lblSqlAnweisung)
        Me.Controls.Add(Me.tbxSqlVerbindung)
        Me.Controls.Add(Me.lblSqlVerbindung)
        Me.Name = "frmBenutzeroberflaeche"
        Me.Text = "Tabellen-Berichtsdefinitions-Generator"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblSqlVerbindung As System.Windows.Forms.Label
    Friend WithEvents tbxSqlVerbindung As System.Windows.Forms.TextBox
    Friend WithEvents lblSqlAnweisung As System.Windows.Forms.Label
    Friend WithEvents lblRdlSpeicherort As System.Windows.Forms.Label
    Friend WithEvents lblServerSpeicherort As System.Windows.Forms.Label
    Friend WithEvents lblBerichtname As System.Windows.Forms.Label
    Friend WithEvents tbxSqlAnweisung As System.Windows.Forms.TextBox
    Friend WithEvents tbxRdlSpeicherort As System.Windows.Forms.TextBox
    Friend WithEvents tbxServerSpeicherort As System.Windows.Forms.TextBox
    Friend WithEvents tbxBerichtname As System.Windows.Forms.TextBox
    Friend WithEvents btnRdlErstellen As System.Windows.Forms.Button
    Friend WithEvents btnWeitergeben As System.Windows.Forms.Button

End Class
