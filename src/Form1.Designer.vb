<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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

    'Label1 to Label6, Button1 to Button5, ToolStripStatusLabel1 and 2 and components are declared
    'in Form1.4.vb and Form1.11.vb.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.QuizToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ListsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InfoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SkipToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EnglishToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GREToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SpanishToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ASVABToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GMATToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TOEFLToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SATToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GeographyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FilmsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AirportsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ElementsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InternetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WebsiteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DonationsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatusStrip1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(95, 80)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(530, 36)
        Me.Label1.TabIndex = 1
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(12, 83)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 30)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "Choose"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(95, 120)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(530, 36)
        Me.Label2.TabIndex = 3
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(12, 123)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 30)
        Me.Button2.TabIndex = 4
        Me.Button2.Text = "Choose"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(95, 160)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(530, 36)
        Me.Label3.TabIndex = 5
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(12, 163)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 30)
        Me.Button3.TabIndex = 6
        Me.Button3.Text = "Choose"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(95, 200)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(530, 36)
        Me.Label4.TabIndex = 7
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(12, 203)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 30)
        Me.Button4.TabIndex = 8
        Me.Button4.Text = "Choose"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(95, 240)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(530, 36)
        Me.Label5.TabIndex = 9
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(12, 243)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(75, 30)
        Me.Button5.TabIndex = 10
        Me.Button5.Text = "Choose"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label6.Location = New System.Drawing.Point(280, 36)
        Me.Label6.Name = "Label6"
        Me.Label6.TabIndex = 0
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.ToolStripStatusLabel2})
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.TabIndex = 11
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        '
        'NotifyIcon1
        '
        Me.NotifyIcon1.Icon = Me.Icon
        Me.NotifyIcon1.Text = "Vocabulary quiz"
        Me.NotifyIcon1.Visible = True
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.QuizToolStripMenuItem, Me.ListsToolStripMenuItem, Me.InfoToolStripMenuItem})
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.TabIndex = 12
        Me.QuizToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItem, Me.SkipToolStripMenuItem, Me.ExitToolStripMenuItem})
        Me.ListsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EnglishToolStripMenuItem, Me.GREToolStripMenuItem, Me.SpanishToolStripMenuItem, Me.ASVABToolStripMenuItem, Me.GMATToolStripMenuItem, Me.TOEFLToolStripMenuItem, Me.SATToolStripMenuItem, Me.GeographyToolStripMenuItem, Me.FilmsToolStripMenuItem, Me.AirportsToolStripMenuItem, Me.ElementsToolStripMenuItem, Me.InternetToolStripMenuItem})
        Me.InfoToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HelpToolStripMenuItem, Me.WebsiteToolStripMenuItem, Me.DonationsToolStripMenuItem})
        Me.QuizToolStripMenuItem.Name = "QuizToolStripMenuItem"
        Me.QuizToolStripMenuItem.Text = "Quiz"
        Me.ListsToolStripMenuItem.Name = "ListsToolStripMenuItem"
        Me.ListsToolStripMenuItem.Text = "Lists"
        Me.InfoToolStripMenuItem.Name = "InfoToolStripMenuItem"
        Me.InfoToolStripMenuItem.Text = "Info"
        Me.NewToolStripMenuItem.Name = "NewToolStripMenuItem"
        Me.NewToolStripMenuItem.Text = "New"
        Me.SkipToolStripMenuItem.Name = "SkipToolStripMenuItem"
        Me.SkipToolStripMenuItem.Text = "Skip"
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Text = "Exit"
        Me.EnglishToolStripMenuItem.Name = "EnglishToolStripMenuItem"
        Me.EnglishToolStripMenuItem.Text = "English"
        Me.GREToolStripMenuItem.Name = "GREToolStripMenuItem"
        Me.GREToolStripMenuItem.Text = "GRE"
        Me.SpanishToolStripMenuItem.Name = "SpanishToolStripMenuItem"
        Me.SpanishToolStripMenuItem.Text = "Spanish"
        Me.ASVABToolStripMenuItem.Name = "ASVABToolStripMenuItem"
        Me.ASVABToolStripMenuItem.Text = "ASVAB"
        Me.GMATToolStripMenuItem.Name = "GMATToolStripMenuItem"
        Me.GMATToolStripMenuItem.Text = "GMAT"
        Me.TOEFLToolStripMenuItem.Name = "TOEFLToolStripMenuItem"
        Me.TOEFLToolStripMenuItem.Text = "TOEFL"
        Me.SATToolStripMenuItem.Name = "SATToolStripMenuItem"
        Me.SATToolStripMenuItem.Text = "SAT"
        Me.GeographyToolStripMenuItem.Name = "GeographyToolStripMenuItem"
        Me.GeographyToolStripMenuItem.Text = "Geography"
        Me.FilmsToolStripMenuItem.Name = "FilmsToolStripMenuItem"
        Me.FilmsToolStripMenuItem.Text = "Films"
        Me.AirportsToolStripMenuItem.Name = "AirportsToolStripMenuItem"
        Me.AirportsToolStripMenuItem.Text = "Airports"
        Me.ElementsToolStripMenuItem.Name = "ElementsToolStripMenuItem"
        Me.ElementsToolStripMenuItem.Text = "Elements"
        Me.InternetToolStripMenuItem.Name = "InternetToolStripMenuItem"
        Me.InternetToolStripMenuItem.Text = "Internet"
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Text = "Help"
        Me.WebsiteToolStripMenuItem.Name = "WebsiteToolStripMenuItem"
        Me.WebsiteToolStripMenuItem.Text = "Website"
        Me.DonationsToolStripMenuItem.Name = "DonationsToolStripMenuItem"
        Me.DonationsToolStripMenuItem.Text = "Donations"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(640, 330)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form1"
        Me.Text = "Vocabulary quiz"
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents NotifyIcon1 As System.Windows.Forms.NotifyIcon
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents QuizToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ListsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InfoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SkipToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EnglishToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GREToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SpanishToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ASVABToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GMATToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TOEFLToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SATToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GeographyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FilmsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AirportsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ElementsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InternetToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WebsiteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DonationsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
