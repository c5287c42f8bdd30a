<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class World
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim HotSpotElement1 As Dino.Samples.HotSpotElement = New Dino.Samples.HotSpotElement
        Dim HotSpotElement2 As Dino.Samples.HotSpotElement = New Dino.Samples.HotSpotElement
        Dim HotSpotElement3 As Dino.Samples.HotSpotElement = New Dino.Samples.HotSpotElement
        Dim HotSpotElement4 As Dino.Samples.HotSpotElement = New Dino.Samples.HotSpotElement
        Dim HotSpotElement5 As Dino.Samples.HotSpotElement = New Dino.Samples.HotSpotElement
        Dim HotSpotElement6 As Dino.Samples.HotSpotElement = New Dino.Samples.HotSpotElement
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(World))
        Me.PictureBox1 = New Dino.Samples.PictureBox
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.EnableTipsOnMouseMove = False
        HotSpotElement1.Description = "Click to examine sales data in this area."
        HotSpotElement1.HotSpotColor = System.Drawing.Color.Yellow
        HotSpotElement1.HotSpotID = 1
        HotSpotElement1.Title = "North America"
        HotSpotElement2.Description = "Click to examine sales data in this area."
        HotSpotElement2.HotSpotColor = System.Drawing.Color.Red
        HotSpotElement2.HotSpotID = 2
        HotSpotElement2.Title = "EMEA"
        HotSpotElement3.Description = "Click to examine sales data in this area."
        HotSpotElement3.HotSpotColor = System.Drawing.Color.Cyan
        HotSpotElement3.HotSpotID = 3
        HotSpotElement3.Title = "Africa"
        HotSpotElement4.Description = "Click to examine sales data in this area."
        HotSpotElement4.HotSpotColor = System.Drawing.Color.Fuchsia
        HotSpotElement4.HotSpotID = 4
        HotSpotElement4.Title = "Far East"
        HotSpotElement5.Description = "Click to examine sales data in this area."
        HotSpotElement5.HotSpotColor = System.Drawing.Color.Lime
        HotSpotElement5.HotSpotID = 5
        HotSpotElement5.Title = "Australia"
        HotSpotElement6.Description = "Click to examine sales data in this area."
        HotSpotElement6.HotSpotColor = System.Drawing.Color.Silver
        HotSpotElement6.HotSpotID = 6
        HotSpotElement6.Title = "South America"
        Me.PictureBox1.HotSpots.Add(HotSpotElement1)
        Me.PictureBox1.HotSpots.Add(HotSpotElement2)
        Me.PictureBox1.HotSpots.Add(HotSpotElement3)
        Me.PictureBox1.HotSpots.Add(HotSpotElement4)
        Me.PictureBox1.HotSpots.Add(HotSpotElement5)
        Me.PictureBox1.HotSpots.Add(HotSpotElement6)
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(12, 12)
        Me.PictureBox1.MapImage = CType(resources.GetObject("PictureBox1.MapImage"), System.Drawing.Image)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(602, 302)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.TooltipTitle = "You're on"
        '
        'World
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(625, 388)
        Me.Controls.Add(Me.PictureBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "World"
        Me.Text = "World"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PictureBox1 As Dino.Samples.PictureBox
End Class
