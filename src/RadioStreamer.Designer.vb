<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RadioStreamer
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RadioStreamer))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.stationList = New System.Windows.Forms.ListBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.customStream = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 27)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(94, 15)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Select a station:"
        '
        'stationList
        '
        Me.stationList.FormattingEnabled = True
        Me.stationList.Items.AddRange(New Object() {"France Info (France)", "France Inter (France)", "France Musique (France)", "France Culture (France)", "France Vivace (France)", "FIP (France)", "Le Mouv (France)", "France Bleu Ile-de-France (France)", "103 Radio (France)", "Anwarok (France)", "AlterNantes (France)", "Booster FM (France)", "Culbuto Radio (France)", "EnjoyStation (France)", "FMC Radio (France)", "Forum Radio (France)", "Generations 88.2 (France)", "Gold FM (France)", "HQ Sound (France)", "Live 9 Radio (France)", "MaxxHits (France)", "Music Box (France)", "Nostalgie (France)", "NRJ (France)", "NRJ Hits (France)", "NRJ Pop (France)", "NRJ Rock (France)", "NRJ Electro (France)", "NRJ All French (France)", "Pic FM (France)", "Radio Scoop Lyon (France)", "Virgin Radio (France)", "Voltage Radio (France)", "Bayern 1 (Germany)", "Bayern 2 (Germany)", "Bayern 3 (Germany)", "Bayern Plus (Germany)", "D Radio (Germany)", "NDR Info (Germany)", "Radio 8 (Germany)", "Radio X (Germany)", "Radio Z (Germany)", "WDR 1LIVE (Germany)", "The Freak (Ireland)", "RTÉ Radio 1 (Ireland)", "RTÉ Radio 1 Extra (Ireland)", "RTÉ Radio 2 (Ireland)", "RTÉ Lyric FM (Ireland)", "RTÉ Junior (Ireland)", "RTÉ Pulse (Ireland)", "Shannonside FM (Ireland)", "Flaix FM (Spain)", "Kiss FM (Spain)", "Radio Siete (Spain)", "Radio 1 (Switzerland)", "Radio Top (Switzerland)", "BBC Radio 1 (UK)", "BBC Radio 1xtra (UK)", "BBC Radio 2 (UK)", "BBC Radio 3 (UK)", "BBC Radio 4 (UK)", "BBC Radio 4 Extra (UK)", "BBC Radio 5 Live (UK)", "BBC Radio 5 Live Sports Extra (UK)", "BBC 6 Music (UK)", "BBC Asian Network (UK)", "BBC World Service (UK)", "BBC London (UK)", "BBC Radio Scotland (UK)", "BBC Radio Wales (UK)", "Amber Sound (UK)", "Asian Star 101.6 (UK)", "Bishop FM (UK)", "BRFM (UK)", "FM 107.9 (UK)", "Forest FM (UK)", "Gateway FM (UK)", "Gravity FM (UK)", "Preston FM (UK)"})
        Me.stationList.Location = New System.Drawing.Point(112, 27)
        Me.stationList.Name = "stationList"
        Me.stationList.Size = New System.Drawing.Size(465, 199)
        Me.stationList.TabIndex = 1
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(451, 232)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(126, 31)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "Listen Live!"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(29, 283)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(77, 15)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "New stream:"
        '
        'customStream
        '
        Me.customStream.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.customStream.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.customStream.Location = New System.Drawing.Point(112, 281)
        Me.customStream.Name = "customStream"
        Me.customStream.Size = New System.Drawing.Size(333, 21)
        Me.customStream.TabIndex = 4
        Me.customStream.Text = "http://"
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(451, 274)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(126, 31)
        Me.Button2.TabIndex = 5
        Me.Button2.Text = "Stream from URL"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(110, 305)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(295, 12)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Yookoo can play M3U, ASX, MP3 and some other streaming formats."
        '
        'RadioStreamer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(589, 330)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.customStream)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.stationList)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "RadioStreamer"
        Me.Text = "Yookoo Streaming"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents stationList As System.Windows.Forms.ListBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents customStream As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
End Class
