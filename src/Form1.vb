Public Class Form1

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
    End Sub

#Region " Custom variable and code added to main form class "

    'can add a variable of type point directly to the class body
    Dim ptLabelloc As Point

    'tying the btnMove .Click event to the btnMove_Click handler
    Private Sub btnMove_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnMove.Click
        ' The CInt calls below throw InvalidCastException when a box is empty or non-numeric, and
        ' round decimals, so 2.5 becomes 2.
        ptLabelloc = New Point

        'convert .Text value of the text box control to an integer value
        'this sets a value to a field of the ptLabelLoc point
        ptLabelloc.X = CInt(txtX.Text)
        ptLabelloc.Y = CInt(txtY.Text)

        'this associates the .Location property of the label 
        'with the value of the ptLabelLoc variable
        lblmoves.Location = ptLabelloc
        ' This matches the designer's starting text format, e.g. {X=40,Y=100}.
        lblmoves.Text = ptLabelloc.ToString()

    End Sub

#End Region

End Class
