<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits DevComponents.DotNetBar.Office2007Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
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

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Hourlabel = New System.Windows.Forms.Label()
        Me.Minutelabel = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.secondlabel = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.OpzioniToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ModificaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ColoreDiSfondoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ColoreDeiTestiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InfoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ComeFunzionaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ComeCreareQuestoProgrammaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProgrammatoDaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StyleManager1 = New DevComponents.DotNetBar.StyleManager(Me.components)
        Me.Highlighter1 = New DevComponents.DotNetBar.Validator.Highlighter()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Hourlabel
        '
        Me.Hourlabel.AutoSize = True
        Me.Hourlabel.Location = New System.Drawing.Point(28, 69)
        Me.Hourlabel.Name = "Hourlabel"
        Me.Hourlabel.Size = New System.Drawing.Size(19, 13)
        Me.Hourlabel.TabIndex = 0
        Me.Hourlabel.Text = "00"
        '
        'Minutelabel
        '
        Me.Minutelabel.AutoSize = True
        Me.Minutelabel.Location = New System.Drawing.Point(133, 69)
        Me.Minutelabel.Name = "Minutelabel"
        Me.Minutelabel.Size = New System.Drawing.Size(19, 13)
        Me.Minutelabel.TabIndex = 2
        Me.Minutelabel.Text = "00"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(176, 65)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(13, 18)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = ":"
        '
        'secondlabel
        '
        Me.secondlabel.AutoSize = True
        Me.secondlabel.Location = New System.Drawing.Point(225, 69)
        Me.secondlabel.Name = "secondlabel"
        Me.secondlabel.Size = New System.Drawing.Size(19, 13)
        Me.secondlabel.TabIndex = 4
        Me.secondlabel.Text = "00"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(91, 65)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(13, 18)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = ":"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(12, 30)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 6
        Me.Button1.Text = "Start"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(102, 30)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 7
        Me.Button2.Text = "Stop"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(197, 30)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 8
        Me.Button3.Text = "Azzera"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpzioniToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(291, 24)
        Me.MenuStrip1.TabIndex = 9
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'OpzioniToolStripMenuItem
        '
        Me.OpzioniToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ModificaToolStripMenuItem, Me.InfoToolStripMenuItem})
        Me.OpzioniToolStripMenuItem.Name = "OpzioniToolStripMenuItem"
        Me.OpzioniToolStripMenuItem.Size = New System.Drawing.Size(60, 20)
        Me.OpzioniToolStripMenuItem.Text = "Opzioni"
        '
        'ModificaToolStripMenuItem
        '
        Me.ModificaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ColoreDiSfondoToolStripMenuItem, Me.ColoreDeiTestiToolStripMenuItem})
        Me.ModificaToolStripMenuItem.Name = "ModificaToolStripMenuItem"
        Me.ModificaToolStripMenuItem.Size = New System.Drawing.Size(121, 22)
        Me.ModificaToolStripMenuItem.Text = "Modifica"
        '
        'ColoreDiSfondoToolStripMenuItem
        '
        Me.ColoreDiSfondoToolStripMenuItem.Name = "ColoreDiSfondoToolStripMenuItem"
        Me.ColoreDiSfondoToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.ColoreDiSfondoToolStripMenuItem.Text = "Colore di sfondo"
        '
        'ColoreDeiTestiToolStripMenuItem
        '
        Me.ColoreDeiTestiToolStripMenuItem.Name = "ColoreDeiTestiToolStripMenuItem"
        Me.ColoreDeiTestiToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.ColoreDeiTestiToolStripMenuItem.Text = "Colore dei testi"
        '
        'InfoToolStripMenuItem
        '
        Me.InfoToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ComeFunzionaToolStripMenuItem, Me.ComeCreareQuestoProgrammaToolStripMenuItem, Me.ProgrammatoDaToolStripMenuItem})
        Me.InfoToolStripMenuItem.Name = "InfoToolStripMenuItem"
        Me.InfoToolStripMenuItem.Size = New System.Drawing.Size(121, 22)
        Me.InfoToolStripMenuItem.Text = "Info"
        '
        'ComeFunzionaToolStripMenuItem
        '
        Me.ComeFunzionaToolStripMenuItem.Name = "ComeFunzionaToolStripMenuItem"
        Me.ComeFunzionaToolStripMenuItem.Size = New System.Drawing.Size(246, 22)
        Me.ComeFunzionaToolStripMenuItem.Text = "Come funziona"
        '
        'ComeCreareQuestoProgrammaToolStripMenuItem
        '
        Me.ComeCreareQuestoProgrammaToolStripMenuItem.Name = "ComeCreareQuestoProgrammaToolStripMenuItem"
        Me.ComeCreareQuestoProgrammaToolStripMenuItem.Size = New System.Drawing.Size(246, 22)
        Me.ComeCreareQuestoProgrammaToolStripMenuItem.Text = "Come creare questo programma"
        '
        'ProgrammatoDaToolStripMenuItem
        '
        Me.ProgrammatoDaToolStripMenuItem.Name = "ProgrammatoDaToolStripMenuItem"
        Me.ProgrammatoDaToolStripMenuItem.Size = New System.Drawing.Size(246, 22)
        Me.ProgrammatoDaToolStripMenuItem.Text = "Programmato da.."
        '
        'StyleManager1
        '
        Me.StyleManager1.ManagerStyle = CType(7, DevComponents.DotNetBar.eStyle)
        '
        'Highlighter1
        '
        Me.Highlighter1.ContainerControl = Me
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(291, 90)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.secondlabel)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Minutelabel)
        Me.Controls.Add(Me.Hourlabel)
        Me.Controls.Add(Me.MenuStrip1)
        Me.EnableGlass = False
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cronometro"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Hourlabel As System.Windows.Forms.Label
    Friend WithEvents Minutelabel As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents secondlabel As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents OpzioniToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ModificaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InfoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ComeFunzionaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ComeCreareQuestoProgrammaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ProgrammatoDaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ColoreDiSfondoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ColoreDeiTestiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StyleManager1 As DevComponents.DotNetBar.StyleManager
    Friend WithEvents Highlighter1 As DevComponents.DotNetBar.Validator.Highlighter

End Class
