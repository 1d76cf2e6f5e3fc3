''' <summary>
''' Dialog that shows an EMFMETAHEADER: the caller assigns the write-only Header property, which
''' copies both rectangles and the description into labels, and OK only hides the form so it can be
''' reused.
''' </summary>
Public Class EMFHeaderProperties

    Public Sub New()
        ' Creates the labels, so this must run before Header is assigned.
        Me.InitializeComponent()
    End Sub

    Private Sub Button_OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_OK.Click
        ' Hide the dialog
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Nothing is stored; each assignment just overwrites the label texts.
    ''' </summary>
    Public WriteOnly Property Header() As EMFSpoolfileReader.EMFMETAHEADER
        Set(ByVal Value As EMFSpoolfileReader.EMFMETAHEADER)
            With Value
                Label_Area_Left.Text = .FrameRect.Left.ToString
                Label_Area_Top.Text = .FrameRect.Top.ToString
                Label_Area_Height.Text = .FrameRect.Height.ToString
                Label_Area_Width.Text = .FrameRect.Width.ToString

                ' BoundaryRect fills the Page labels, while FrameRect above fills the Area labels.
                Label_Page_Left.Text = .BoundaryRect.Left.ToString
                Label_Page_Top.Text = .BoundaryRect.Top.ToString
                Label_Page_Height.Text = .BoundaryRect.Height.ToString
                Label_Page_Width.Text = .BoundaryRect.Width.ToString

                Label_Description.Text = .Description
            End With
        End Set
    End Property

End Class
