Partial Class EMFHeaderProperties
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Button_OK = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label_Page_Top = New System.Windows.Forms.Label
        Me.Label_Page_Left = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label_Page_Height = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label_Page_Width = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label_Area_Width = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label_Area_Height = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label_Area_Left = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label_Area_Top = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label_Description = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Button_OK
        '
        Me.Button_OK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Button_OK.Location = New System.Drawing.Point(184, 296)
        Me.Button_OK.Name = "Button_OK"
        Me.Button_OK.Size = New System.Drawing.Size(64, 24)
        Me.Button_OK.TabIndex = 0
        Me.Button_OK.Text = "&OK"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label_Page_Width, Me.Label5, Me.Label_Page_Height, Me.Label4, Me.Label_Page_Left, Me.Label3, Me.Label_Page_Top, Me.Label1})
        Me.GroupBox1.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(432, 56)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Page Dimensions"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(16, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(32, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Top"
        '
        'Label_Page_Top
        '
        Me.Label_Page_Top.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Page_Top.Location = New System.Drawing.Point(48, 24)
        Me.Label_Page_Top.Name = "Label_Page_Top"
        Me.Label_Page_Top.Size = New System.Drawing.Size(48, 16)
        Me.Label_Page_Top.TabIndex = 1
        Me.Label_Page_Top.Text = "0"
        Me.Label_Page_Top.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Page_Left
        '
        Me.Label_Page_Left.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Page_Left.Location = New System.Drawing.Point(144, 24)
        Me.Label_Page_Left.Name = "Label_Page_Left"
        Me.Label_Page_Left.Size = New System.Drawing.Size(48, 16)
        Me.Label_Page_Left.TabIndex = 3
        Me.Label_Page_Left.Text = "0"
        Me.Label_Page_Left.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(112, 24)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(32, 16)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Left"
        '
        'Label_Page_Height
        '
        Me.Label_Page_Height.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Page_Height.Location = New System.Drawing.Point(264, 24)
        Me.Label_Page_Height.Name = "Label_Page_Height"
        Me.Label_Page_Height.Size = New System.Drawing.Size(48, 16)
        Me.Label_Page_Height.TabIndex = 5
        Me.Label_Page_Height.Text = "0"
        Me.Label_Page_Height.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(220, 24)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(36, 16)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "Height"
        '
        'Label_Page_Width
        '
        Me.Label_Page_Width.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Page_Width.Location = New System.Drawing.Point(368, 24)
        Me.Label_Page_Width.Name = "Label_Page_Width"
        Me.Label_Page_Width.Size = New System.Drawing.Size(48, 16)
        Me.Label_Page_Width.TabIndex = 7
        Me.Label_Page_Width.Text = "0"
        Me.Label_Page_Width.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(336, 24)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(32, 16)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "Width"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label_Area_Width, Me.Label6, Me.Label_Area_Height, Me.Label8, Me.Label_Area_Left, Me.Label10, Me.Label_Area_Top, Me.Label12})
        Me.GroupBox2.Location = New System.Drawing.Point(8, 72)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(432, 56)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Printable Area Dimensions"
        '
        'Label_Area_Width
        '
        Me.Label_Area_Width.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Area_Width.Location = New System.Drawing.Point(368, 24)
        Me.Label_Area_Width.Name = "Label_Area_Width"
        Me.Label_Area_Width.Size = New System.Drawing.Size(48, 16)
        Me.Label_Area_Width.TabIndex = 7
        Me.Label_Area_Width.Text = "0"
        Me.Label_Area_Width.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(336, 24)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(32, 16)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "Width"
        '
        'Label_Area_Height
        '
        Me.Label_Area_Height.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Area_Height.Location = New System.Drawing.Point(264, 24)
        Me.Label_Area_Height.Name = "Label_Area_Height"
        Me.Label_Area_Height.Size = New System.Drawing.Size(48, 16)
        Me.Label_Area_Height.TabIndex = 5
        Me.Label_Area_Height.Text = "0"
        Me.Label_Area_Height.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(220, 24)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(36, 16)
        Me.Label8.TabIndex = 4
        Me.Label8.Text = "Height"
        '
        'Label_Area_Left
        '
        Me.Label_Area_Left.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Area_Left.Location = New System.Drawing.Point(144, 24)
        Me.Label_Area_Left.Name = "Label_Area_Left"
        Me.Label_Area_Left.Size = New System.Drawing.Size(48, 16)
        Me.Label_Area_Left.TabIndex = 3
        Me.Label_Area_Left.Text = "0"
        Me.Label_Area_Left.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(112, 24)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(32, 16)
        Me.Label10.TabIndex = 2
        Me.Label10.Text = "Left"
        '
        'Label_Area_Top
        '
        Me.Label_Area_Top.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Area_Top.Location = New System.Drawing.Point(48, 24)
        Me.Label_Area_Top.Name = "Label_Area_Top"
        Me.Label_Area_Top.Size = New System.Drawing.Size(48, 16)
        Me.Label_Area_Top.TabIndex = 1
        Me.Label_Area_Top.Text = "0"
        Me.Label_Area_Top.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(16, 24)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(32, 16)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "Top"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label_Description})
        Me.GroupBox3.Location = New System.Drawing.Point(8, 128)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(432, 40)
        Me.GroupBox3.TabIndex = 3
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Description"
        '
        'Label_Description
        '
        Me.Label_Description.Location = New System.Drawing.Point(16, 16)
        Me.Label_Description.Name = "Label_Description"
        Me.Label_Description.Size = New System.Drawing.Size(408, 16)
        Me.Label_Description.TabIndex = 0
        Me.Label_Description.Text = "No description"
        '
        'EMFHeaderProperties
        '
        Me.AcceptButton = Me.Button_OK
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(450, 325)
        Me.ControlBox = False
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.GroupBox3, Me.GroupBox2, Me.GroupBox1, Me.Button_OK})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "EMFHeaderProperties"
        Me.Text = "Page properties"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Button_OK As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label_Page_Top As System.Windows.Forms.Label
    Friend WithEvents Label_Area_Top As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label_Page_Left As System.Windows.Forms.Label
    Friend WithEvents Label_Page_Height As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label_Page_Width As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label_Area_Width As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label_Area_Height As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label_Description As System.Windows.Forms.Label
    Friend WithEvents Label_Area_Left As System.Windows.Forms.Label
End Class
