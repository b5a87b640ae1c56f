<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.ButtonEnde = New System.Windows.Forms.Button
        Me.Programmlogo = New System.Windows.Forms.PictureBox
        Me.Ergebnis95 = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Grundgesamtheit = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Stichprobenanteil = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Intervallbreite = New System.Windows.Forms.TextBox
        Me.ButtonRechnen = New System.Windows.Forms.Button
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.MenüToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.InfoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EndeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.Label2 = New System.Windows.Forms.Label
        CType(Me.Programmlogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ButtonEnde
        '
        Me.ButtonEnde.Location = New System.Drawing.Point(48, 303)
        Me.ButtonEnde.Name = "ButtonEnde"
        Me.ButtonEnde.Size = New System.Drawing.Size(127, 43)
        Me.ButtonEnde.TabIndex = 0
        Me.ButtonEnde.Text = "&Ende"
        Me.ButtonEnde.UseVisualStyleBackColor = True
        '
        'Programmlogo
        '
        Me.Programmlogo.Image = CType(resources.GetObject("Programmlogo.Image"), System.Drawing.Image)
        Me.Programmlogo.Location = New System.Drawing.Point(12, 29)
        Me.Programmlogo.Name = "Programmlogo"
        Me.Programmlogo.Size = New System.Drawing.Size(212, 208)
        Me.Programmlogo.TabIndex = 2
        Me.Programmlogo.TabStop = False
        '
        'Ergebnis95
        '
        Me.Ergebnis95.Location = New System.Drawing.Point(353, 287)
        Me.Ergebnis95.Name = "Ergebnis95"
        Me.Ergebnis95.ReadOnly = True
        Me.Ergebnis95.Size = New System.Drawing.Size(146, 20)
        Me.Ergebnis95.TabIndex = 3
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(253, 290)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(91, 13)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Stichprobengröße"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(253, 41)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(87, 13)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "Grundgesamtheit"
        '
        'Grundgesamtheit
        '
        Me.Grundgesamtheit.Location = New System.Drawing.Point(348, 38)
        Me.Grundgesamtheit.Name = "Grundgesamtheit"
        Me.Grundgesamtheit.Size = New System.Drawing.Size(151, 20)
        Me.Grundgesamtheit.TabIndex = 8
        Me.Grundgesamtheit.Text = "20000"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(251, 75)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(89, 13)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "Stichprobenanteil"
        '
        'Stichprobenanteil
        '
        Me.Stichprobenanteil.Location = New System.Drawing.Point(348, 72)
        Me.Stichprobenanteil.Name = "Stichprobenanteil"
        Me.Stichprobenanteil.Size = New System.Drawing.Size(151, 20)
        Me.Stichprobenanteil.TabIndex = 10
        Me.Stichprobenanteil.Text = "0,5"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(253, 110)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(214, 13)
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "Wenn nicht bekannt p = 0,5 (50%-Schätzer)"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(253, 143)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(93, 13)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "Intervallbreite (+/-)"
        '
        'Intervallbreite
        '
        Me.Intervallbreite.Location = New System.Drawing.Point(354, 140)
        Me.Intervallbreite.Name = "Intervallbreite"
        Me.Intervallbreite.Size = New System.Drawing.Size(145, 20)
        Me.Intervallbreite.TabIndex = 13
        Me.Intervallbreite.Text = "0,03"
        '
        'ButtonRechnen
        '
        Me.ButtonRechnen.Location = New System.Drawing.Point(48, 248)
        Me.ButtonRechnen.Name = "ButtonRechnen"
        Me.ButtonRechnen.Size = New System.Drawing.Size(127, 44)
        Me.ButtonRechnen.TabIndex = 14
        Me.ButtonRechnen.Text = "&Berechnen"
        Me.ButtonRechnen.UseVisualStyleBackColor = True
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenüToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(527, 24)
        Me.MenuStrip1.TabIndex = 15
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'MenüToolStripMenuItem
        '
        Me.MenüToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.InfoToolStripMenuItem, Me.EndeToolStripMenuItem})
        Me.MenüToolStripMenuItem.Name = "MenüToolStripMenuItem"
        Me.MenüToolStripMenuItem.Size = New System.Drawing.Size(45, 20)
        Me.MenüToolStripMenuItem.Text = "Menü"
        '
        'InfoToolStripMenuItem
        '
        Me.InfoToolStripMenuItem.Name = "InfoToolStripMenuItem"
        Me.InfoToolStripMenuItem.Size = New System.Drawing.Size(109, 22)
        Me.InfoToolStripMenuItem.Text = "Info"
        '
        'EndeToolStripMenuItem
        '
        Me.EndeToolStripMenuItem.Name = "EndeToolStripMenuItem"
        Me.EndeToolStripMenuItem.Size = New System.Drawing.Size(109, 22)
        Me.EndeToolStripMenuItem.Text = "Ende"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(253, 179)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(246, 13)
        Me.Label7.TabIndex = 16
        Me.Label7.Text = "Die Breite muss im Format 0,0x angegeben werden"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(270, 212)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(229, 13)
        Me.Label8.TabIndex = 17
        Me.Label8.Text = "_____________________________________"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(301, 333)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(157, 13)
        Me.LinkLabel1.TabIndex = 18
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "http://www.musterberatung.example"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(253, 248)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(256, 13)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Bei einer Sicherheit des Konfidenzintervalls von 95%:"
        '
        'Form1
        '
        Me.AccessibleRole = System.Windows.Forms.AccessibleRole.Sound
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(527, 358)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.ButtonRechnen)
        Me.Controls.Add(Me.Intervallbreite)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Stichprobenanteil)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Grundgesamtheit)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Ergebnis95)
        Me.Controls.Add(Me.Programmlogo)
        Me.Controls.Add(Me.ButtonEnde)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(535, 392)
        Me.MinimumSize = New System.Drawing.Size(535, 392)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SampleSizer 1.2"
        CType(Me.Programmlogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ButtonEnde As System.Windows.Forms.Button
    Friend WithEvents Programmlogo As System.Windows.Forms.PictureBox
    Friend WithEvents Ergebnis95 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Grundgesamtheit As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Stichprobenanteil As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Intervallbreite As System.Windows.Forms.TextBox
    Friend WithEvents ButtonRechnen As System.Windows.Forms.Button
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents MenüToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InfoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EndeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label2 As System.Windows.Forms.Label

End Class
