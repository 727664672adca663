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
        Me.Label6 = New System.Windows.Forms.Label()
        Me.FacebookProgressBar1 = New FacebookTimelineUI.FacebookProgressBar()
        Me.FacebookButtonContainer1 = New FacebookTimelineUI.FacebookButtonContainer()
        Me.FacebookButton1 = New FacebookTimelineUI.FacebookButton()
        Me.FacebookHeader1 = New FacebookTimelineUI.FacebookHeader()
        Me.FacebookExtraPanel4 = New FacebookTimelineUI.FacebookExtraPanel()
        Me.FacebookExtraPanel3 = New FacebookTimelineUI.FacebookExtraPanel()
        Me.FacebookPictureBox1 = New FacebookTimelineUI.FacebookPictureBox()
        Me.FacebookPanel1 = New FacebookTimelineUI.FacebookPanel()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.FacebookSubPanel1 = New FacebookTimelineUI.FacebookSubPanel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.FacebookExtraPanel2 = New FacebookTimelineUI.FacebookExtraPanel()
        Me.FacebookExtraPanel1 = New FacebookTimelineUI.FacebookExtraPanel()
        Me.FacebookButtonContainer1.SuspendLayout()
        CType(Me.FacebookPictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FacebookPanel1.SuspendLayout()
        Me.FacebookSubPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(79, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(367, 96)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(125, 13)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "Heutige Unnötige Posts: "
        '
        'FacebookProgressBar1
        '
        Me.FacebookProgressBar1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FacebookProgressBar1.CustomColor = System.Drawing.Color.FromArgb(CType(CType(57, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(154, Byte), Integer))
        Me.FacebookProgressBar1.Location = New System.Drawing.Point(498, 92)
        Me.FacebookProgressBar1.MaxValue = 100
        Me.FacebookProgressBar1.MinValue = 0
        Me.FacebookProgressBar1.Name = "FacebookProgressBar1"
        Me.FacebookProgressBar1.Size = New System.Drawing.Size(150, 23)
        Me.FacebookProgressBar1.TabIndex = 10
        Me.FacebookProgressBar1.Value = 210
        '
        'FacebookButtonContainer1
        '
        Me.FacebookButtonContainer1.BackColor = System.Drawing.Color.FromArgb(CType(CType(57, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(154, Byte), Integer))
        Me.FacebookButtonContainer1.Controls.Add(Me.FacebookButton1)
        Me.FacebookButtonContainer1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.FacebookButtonContainer1.Location = New System.Drawing.Point(0, 443)
        Me.FacebookButtonContainer1.Name = "FacebookButtonContainer1"
        Me.FacebookButtonContainer1.Size = New System.Drawing.Size(660, 40)
        Me.FacebookButtonContainer1.TabIndex = 9
        '
        'FacebookButton1
        '
        Me.FacebookButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FacebookButton1.BackColor = System.Drawing.Color.White
        Me.FacebookButton1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(166, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(163, Byte), Integer))
        Me.FacebookButton1.Image = CType(resources.GetObject("FacebookButton1.Image"), System.Drawing.Image)
        Me.FacebookButton1.Location = New System.Drawing.Point(502, 9)
        Me.FacebookButton1.Name = "FacebookButton1"
        Me.FacebookButton1.Size = New System.Drawing.Size(146, 23)
        Me.FacebookButton1.TabIndex = 5
        Me.FacebookButton1.Text = "Als Freund hinzufügen"
        Me.FacebookButton1.UseVisualStyleBackColor = True
        '
        'FacebookHeader1
        '
        Me.FacebookHeader1.BackColor = System.Drawing.Color.FromArgb(CType(CType(57, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(154, Byte), Integer))
        Me.FacebookHeader1.Dock = System.Windows.Forms.DockStyle.Top
        Me.FacebookHeader1.Font = New System.Drawing.Font("Verdana", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FacebookHeader1.HeadText = "PhazebookTimelineUI"
        Me.FacebookHeader1.Location = New System.Drawing.Point(0, 0)
        Me.FacebookHeader1.Name = "FacebookHeader1"
        Me.FacebookHeader1.Size = New System.Drawing.Size(660, 38)
        Me.FacebookHeader1.TabIndex = 8
        '
        'FacebookExtraPanel4
        '
        Me.FacebookExtraPanel4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FacebookExtraPanel4.BackColor = System.Drawing.Color.White
        Me.FacebookExtraPanel4.FooterText = "Hier könnte Ihr FooterText stehen ..."
        Me.FacebookExtraPanel4.Location = New System.Drawing.Point(334, 292)
        Me.FacebookExtraPanel4.Name = "FacebookExtraPanel4"
        Me.FacebookExtraPanel4.Size = New System.Drawing.Size(314, 144)
        Me.FacebookExtraPanel4.TabIndex = 7
        Me.FacebookExtraPanel4.TextBody = "Egal was du postet, es wird gespeichert, verarbeitet und an andere Firmen verkauf" & _
            "t. "
        Me.FacebookExtraPanel4.TopImage = CType(resources.GetObject("FacebookExtraPanel4.TopImage"), System.Drawing.Bitmap)
        Me.FacebookExtraPanel4.TopSubText = "Daten werden geklaut ..."
        Me.FacebookExtraPanel4.TopText = "Vellalin"
        '
        'FacebookExtraPanel3
        '
        Me.FacebookExtraPanel3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FacebookExtraPanel3.BackColor = System.Drawing.Color.White
        Me.FacebookExtraPanel3.FooterText = "Hier könnte Ihr FooterText stehen ..."
        Me.FacebookExtraPanel3.Location = New System.Drawing.Point(12, 292)
        Me.FacebookExtraPanel3.Name = "FacebookExtraPanel3"
        Me.FacebookExtraPanel3.Size = New System.Drawing.Size(316, 144)
        Me.FacebookExtraPanel3.TabIndex = 6
        Me.FacebookExtraPanel3.TextBody = "Wer mehr über dieses Thema wissen möchte, besuche doch meinen Blog =)"
        Me.FacebookExtraPanel3.TopImage = CType(resources.GetObject("FacebookExtraPanel3.TopImage"), System.Drawing.Bitmap)
        Me.FacebookExtraPanel3.TopSubText = "Datenklau 2.0"
        Me.FacebookExtraPanel3.TopText = "Der Datenklau geht in die zweite Runde"
        '
        'FacebookPictureBox1
        '
        Me.FacebookPictureBox1.Image = CType(resources.GetObject("FacebookPictureBox1.Image"), System.Drawing.Image)
        Me.FacebookPictureBox1.Location = New System.Drawing.Point(30, 44)
        Me.FacebookPictureBox1.Name = "FacebookPictureBox1"
        Me.FacebookPictureBox1.Size = New System.Drawing.Size(120, 120)
        Me.FacebookPictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.FacebookPictureBox1.TabIndex = 0
        Me.FacebookPictureBox1.TabStop = False
        '
        'FacebookPanel1
        '
        Me.FacebookPanel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FacebookPanel1.BackColor = System.Drawing.Color.White
        Me.FacebookPanel1.Controls.Add(Me.LinkLabel1)
        Me.FacebookPanel1.Controls.Add(Me.Label1)
        Me.FacebookPanel1.Controls.Add(Me.FacebookSubPanel1)
        Me.FacebookPanel1.Location = New System.Drawing.Point(12, 121)
        Me.FacebookPanel1.Name = "FacebookPanel1"
        Me.FacebookPanel1.Size = New System.Drawing.Size(636, 165)
        Me.FacebookPanel1.TabIndex = 2
        '
        'LinkLabel1
        '
        Me.LinkLabel1.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.LinkLabel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel1.LinkColor = System.Drawing.Color.FromArgb(CType(CType(57, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(154, Byte), Integer))
        Me.LinkLabel1.Location = New System.Drawing.Point(545, 143)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(83, 13)
        Me.LinkLabel1.TabIndex = 2
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Zu meinem Blog"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Lucida Sans", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(79, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(144, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(72, 24)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Vellalin"
        '
        'FacebookSubPanel1
        '
        Me.FacebookSubPanel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FacebookSubPanel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.FacebookSubPanel1.Controls.Add(Me.Label4)
        Me.FacebookSubPanel1.Controls.Add(Me.Label5)
        Me.FacebookSubPanel1.Controls.Add(Me.Label3)
        Me.FacebookSubPanel1.Controls.Add(Me.Label2)
        Me.FacebookSubPanel1.Location = New System.Drawing.Point(0, 49)
        Me.FacebookSubPanel1.Name = "FacebookSubPanel1"
        Me.FacebookSubPanel1.Size = New System.Drawing.Size(316, 90)
        Me.FacebookSubPanel1.TabIndex = 0
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(30, 55)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(241, 13)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Daten wurden an Firmen weiter gegeben. [vor 1h]"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(34, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(15, 40)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(219, 13)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "Vellalin hat seinen Beziehungsstatus geändert."
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(30, 25)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(168, 13)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "Daten erfolgreich geklaut. [vor 1h]"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(34, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(15, 10)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(178, 13)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Vellalin hat neue Bilder hochgeladen. "
        '
        'FacebookExtraPanel2
        '
        Me.FacebookExtraPanel2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FacebookExtraPanel2.BackColor = System.Drawing.Color.White
        Me.FacebookExtraPanel2.FooterText = "Hier könnte Ihr FooterText stehen ..."
        Me.FacebookExtraPanel2.Location = New System.Drawing.Point(332, 302)
        Me.FacebookExtraPanel2.Name = "FacebookExtraPanel2"
        Me.FacebookExtraPanel2.Size = New System.Drawing.Size(314, 144)
        Me.FacebookExtraPanel2.TabIndex = 4
        Me.FacebookExtraPanel2.TextBody = "Hier könnte Ihr Text stehen ..."
        Me.FacebookExtraPanel2.TopImage = CType(resources.GetObject("FacebookExtraPanel2.TopImage"), System.Drawing.Bitmap)
        Me.FacebookExtraPanel2.TopSubText = "Und noch Test Nummer 2"
        Me.FacebookExtraPanel2.TopText = "Vellalin"
        '
        'FacebookExtraPanel1
        '
        Me.FacebookExtraPanel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FacebookExtraPanel1.BackColor = System.Drawing.Color.White
        Me.FacebookExtraPanel1.FooterText = "Hier könnte Ihr FooterText stehen ..."
        Me.FacebookExtraPanel1.Location = New System.Drawing.Point(12, 302)
        Me.FacebookExtraPanel1.Name = "FacebookExtraPanel1"
        Me.FacebookExtraPanel1.Size = New System.Drawing.Size(314, 144)
        Me.FacebookExtraPanel1.TabIndex = 3
        Me.FacebookExtraPanel1.TextBody = "Dieser Test zeigt, dass sich der Text dem Control anpasst und automatische Zeilen" & _
            "umbrüche hinzufügt."
        Me.FacebookExtraPanel1.TopImage = CType(resources.GetObject("FacebookExtraPanel1.TopImage"), System.Drawing.Bitmap)
        Me.FacebookExtraPanel1.TopSubText = "Dies ist ein Test."
        Me.FacebookExtraPanel1.TopText = "Vellalin"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(660, 483)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.FacebookProgressBar1)
        Me.Controls.Add(Me.FacebookButtonContainer1)
        Me.Controls.Add(Me.FacebookHeader1)
        Me.Controls.Add(Me.FacebookExtraPanel4)
        Me.Controls.Add(Me.FacebookExtraPanel3)
        Me.Controls.Add(Me.FacebookPictureBox1)
        Me.Controls.Add(Me.FacebookPanel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PhazebookTimelineUI - Testcenter"
        Me.FacebookButtonContainer1.ResumeLayout(False)
        CType(Me.FacebookPictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FacebookPanel1.ResumeLayout(False)
        Me.FacebookPanel1.PerformLayout()
        Me.FacebookSubPanel1.ResumeLayout(False)
        Me.FacebookSubPanel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents FacebookPictureBox1 As FacebookPictureBox
    Friend WithEvents FacebookPanel1 As FacebookPanel
    Friend WithEvents FacebookSubPanel1 As FacebookSubPanel
    Friend WithEvents FacebookExtraPanel1 As FacebookExtraPanel
    Friend WithEvents FacebookExtraPanel2 As FacebookExtraPanel
    Friend WithEvents FacebookButton1 As FacebookButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents FacebookExtraPanel3 As FacebookExtraPanel
    Friend WithEvents FacebookExtraPanel4 As FacebookExtraPanel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents FacebookHeader1 As FacebookHeader
    Friend WithEvents FacebookButtonContainer1 As FacebookButtonContainer
    Friend WithEvents FacebookProgressBar1 As FacebookProgressBar
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel

End Class
