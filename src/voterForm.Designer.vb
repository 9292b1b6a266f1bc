Partial Public Class voterForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents viewButton As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents precinct1Label As System.Windows.Forms.Label
    Friend WithEvents precinct2Label As System.Windows.Forms.Label
    Friend WithEvents precinct4Label As System.Windows.Forms.Label
    Friend WithEvents femLabel As System.Windows.Forms.Label
    Friend WithEvents maleLabel As System.Windows.Forms.Label
    Friend WithEvents repcountLabel As System.Windows.Forms.Label
    Friend WithEvents demcountLabel As System.Windows.Forms.Label
    Friend WithEvents pre4Label As System.Windows.Forms.Label
    Friend WithEvents pre3Label As System.Windows.Forms.Label
    Friend WithEvents pre2Label As System.Windows.Forms.Label
    Friend WithEvents pre1Label As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents undecLabel As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents unregLabel As System.Windows.Forms.Label
    Friend WithEvents regLabel As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents indepLabel As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents precinct3Label As System.Windows.Forms.Label
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents exitMenuItem As System.Windows.Forms.MenuItem
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.viewButton = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.precinct1Label = New System.Windows.Forms.Label
        Me.precinct2Label = New System.Windows.Forms.Label
        Me.precinct3Label = New System.Windows.Forms.Label
        Me.precinct4Label = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.femLabel = New System.Windows.Forms.Label
        Me.maleLabel = New System.Windows.Forms.Label
        Me.repcountLabel = New System.Windows.Forms.Label
        Me.demcountLabel = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.pre4Label = New System.Windows.Forms.Label
        Me.pre3Label = New System.Windows.Forms.Label
        Me.pre2Label = New System.Windows.Forms.Label
        Me.pre1Label = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.undecLabel = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.unregLabel = New System.Windows.Forms.Label
        Me.regLabel = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.indepLabel = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.MainMenu1 = New System.Windows.Forms.MainMenu
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.exitMenuItem = New System.Windows.Forms.MenuItem
        Me.SuspendLayout()
        '
        'viewButton
        '
        Me.viewButton.Location = New System.Drawing.Point(152, 296)
        Me.viewButton.Name = "viewButton"
        Me.viewButton.Size = New System.Drawing.Size(80, 24)
        Me.viewButton.TabIndex = 0
        Me.viewButton.Text = "View "
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(64, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(280, 32)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "What is the total number of unregistered females under 30 in each precinct."
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(0, 328)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(152, 32)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Programmed By: Alex Sample"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(16, 64)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(64, 16)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Precinct 1"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(112, 64)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(64, 16)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "Precinct 2"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(208, 64)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(64, 16)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "Precinct 3"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(304, 64)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(64, 16)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "Precinct 4"
        '
        'precinct1Label
        '
        Me.precinct1Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.precinct1Label.Location = New System.Drawing.Point(16, 80)
        Me.precinct1Label.Name = "precinct1Label"
        Me.precinct1Label.Size = New System.Drawing.Size(64, 16)
        Me.precinct1Label.TabIndex = 7
        '
        'precinct2Label
        '
        Me.precinct2Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.precinct2Label.Location = New System.Drawing.Point(112, 80)
        Me.precinct2Label.Name = "precinct2Label"
        Me.precinct2Label.Size = New System.Drawing.Size(64, 16)
        Me.precinct2Label.TabIndex = 8
        '
        'precinct3Label
        '
        Me.precinct3Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.precinct3Label.Location = New System.Drawing.Point(208, 80)
        Me.precinct3Label.Name = "precinct3Label"
        Me.precinct3Label.Size = New System.Drawing.Size(64, 16)
        Me.precinct3Label.TabIndex = 9
        '
        'precinct4Label
        '
        Me.precinct4Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.precinct4Label.Location = New System.Drawing.Point(304, 80)
        Me.precinct4Label.Name = "precinct4Label"
        Me.precinct4Label.Size = New System.Drawing.Size(64, 16)
        Me.precinct4Label.TabIndex = 10
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(128, 112)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(136, 24)
        Me.Label10.TabIndex = 11
        Me.Label10.Text = "General Analysis"
        '
        'femLabel
        '
        Me.femLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.femLabel.Location = New System.Drawing.Point(112, 200)
        Me.femLabel.Name = "femLabel"
        Me.femLabel.Size = New System.Drawing.Size(64, 16)
        Me.femLabel.TabIndex = 19
        '
        'maleLabel
        '
        Me.maleLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.maleLabel.Location = New System.Drawing.Point(16, 200)
        Me.maleLabel.Name = "maleLabel"
        Me.maleLabel.Size = New System.Drawing.Size(64, 16)
        Me.maleLabel.TabIndex = 18
        '
        'repcountLabel
        '
        Me.repcountLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.repcountLabel.Location = New System.Drawing.Point(112, 152)
        Me.repcountLabel.Name = "repcountLabel"
        Me.repcountLabel.Size = New System.Drawing.Size(64, 16)
        Me.repcountLabel.TabIndex = 17
        '
        'demcountLabel
        '
        Me.demcountLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.demcountLabel.Location = New System.Drawing.Point(16, 152)
        Me.demcountLabel.Name = "demcountLabel"
        Me.demcountLabel.Size = New System.Drawing.Size(64, 16)
        Me.demcountLabel.TabIndex = 16
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(112, 184)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(64, 16)
        Me.Label15.TabIndex = 15
        Me.Label15.Text = "Females"
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(16, 184)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(64, 16)
        Me.Label16.TabIndex = 14
        Me.Label16.Text = "Males"
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(112, 136)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(68, 16)
        Me.Label17.TabIndex = 13
        Me.Label17.Text = "Republicans"
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(16, 136)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(64, 16)
        Me.Label18.TabIndex = 12
        Me.Label18.Text = "Democrats"
        '
        'pre4Label
        '
        Me.pre4Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pre4Label.Location = New System.Drawing.Point(304, 264)
        Me.pre4Label.Name = "pre4Label"
        Me.pre4Label.Size = New System.Drawing.Size(64, 16)
        Me.pre4Label.TabIndex = 27
        '
        'pre3Label
        '
        Me.pre3Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pre3Label.Location = New System.Drawing.Point(208, 264)
        Me.pre3Label.Name = "pre3Label"
        Me.pre3Label.Size = New System.Drawing.Size(64, 16)
        Me.pre3Label.TabIndex = 26
        '
        'pre2Label
        '
        Me.pre2Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pre2Label.Location = New System.Drawing.Point(112, 264)
        Me.pre2Label.Name = "pre2Label"
        Me.pre2Label.Size = New System.Drawing.Size(64, 16)
        Me.pre2Label.TabIndex = 25
        '
        'pre1Label
        '
        Me.pre1Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pre1Label.Location = New System.Drawing.Point(16, 264)
        Me.pre1Label.Name = "pre1Label"
        Me.pre1Label.Size = New System.Drawing.Size(64, 16)
        Me.pre1Label.TabIndex = 24
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(304, 248)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(64, 16)
        Me.Label23.TabIndex = 23
        Me.Label23.Text = "Precinct 4"
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(208, 248)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(64, 16)
        Me.Label24.TabIndex = 22
        Me.Label24.Text = "Precinct 3"
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(112, 248)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(64, 16)
        Me.Label25.TabIndex = 21
        Me.Label25.Text = "Precinct 2"
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(16, 248)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(64, 16)
        Me.Label26.TabIndex = 20
        Me.Label26.Text = "Precinct 1"
        '
        'Label27
        '
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(152, 224)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(96, 16)
        Me.Label27.TabIndex = 28
        Me.Label27.Text = "Total People in:"
        '
        'undecLabel
        '
        Me.undecLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.undecLabel.Location = New System.Drawing.Point(304, 152)
        Me.undecLabel.Name = "undecLabel"
        Me.undecLabel.Size = New System.Drawing.Size(64, 16)
        Me.undecLabel.TabIndex = 30
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(304, 136)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(64, 16)
        Me.Label8.TabIndex = 29
        Me.Label8.Text = "Udecided"
        '
        'unregLabel
        '
        Me.unregLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.unregLabel.Location = New System.Drawing.Point(304, 200)
        Me.unregLabel.Name = "unregLabel"
        Me.unregLabel.Size = New System.Drawing.Size(64, 16)
        Me.unregLabel.TabIndex = 34
        '
        'regLabel
        '
        Me.regLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.regLabel.Location = New System.Drawing.Point(208, 200)
        Me.regLabel.Name = "regLabel"
        Me.regLabel.Size = New System.Drawing.Size(64, 16)
        Me.regLabel.TabIndex = 33
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(304, 184)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(72, 16)
        Me.Label11.TabIndex = 32
        Me.Label11.Text = "Unregistered"
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(208, 184)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(64, 16)
        Me.Label12.TabIndex = 31
        Me.Label12.Text = "Registered"
        '
        'indepLabel
        '
        Me.indepLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.indepLabel.Location = New System.Drawing.Point(208, 152)
        Me.indepLabel.Name = "indepLabel"
        Me.indepLabel.Size = New System.Drawing.Size(64, 16)
        Me.indepLabel.TabIndex = 36
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(208, 136)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(72, 16)
        Me.Label9.TabIndex = 35
        Me.Label9.Text = "Independent"
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem1})
        '
        'MenuItem1
        '
        Me.MenuItem1.Index = 0
        Me.MenuItem1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.exitMenuItem})
        Me.MenuItem1.Text = "File"
        '
        'exitMenuItem
        '
        Me.exitMenuItem.Index = 0
        Me.exitMenuItem.Text = "&Exit"
        '
        'voterForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(392, 345)
        Me.Controls.Add(Me.indepLabel)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.unregLabel)
        Me.Controls.Add(Me.regLabel)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.undecLabel)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.pre4Label)
        Me.Controls.Add(Me.pre3Label)
        Me.Controls.Add(Me.pre2Label)
        Me.Controls.Add(Me.pre1Label)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.femLabel)
        Me.Controls.Add(Me.maleLabel)
        Me.Controls.Add(Me.repcountLabel)
        Me.Controls.Add(Me.demcountLabel)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.precinct4Label)
        Me.Controls.Add(Me.precinct3Label)
        Me.Controls.Add(Me.precinct2Label)
        Me.Controls.Add(Me.precinct1Label)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.viewButton)
        Me.Menu = Me.MainMenu1
        Me.Name = "voterForm"
        Me.Text = "Voter Registry"
        Me.ResumeLayout(False)

    End Sub

End Class
