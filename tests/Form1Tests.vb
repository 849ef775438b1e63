''' <summary>
''' Drives Form1 by control name: fills the X and Y boxes, clicks btnMove, then checks that lblmoves
''' sits at the typed point, or stays at the origin when X is empty.
''' </summary>
Public Class Form1Tests

    <Fact>
    Public Sub MoveItPutsLabelAtPointAndShowsIt()
        Using frm As New Form1
            ' Shown first, since PerformClick does nothing on a button that cannot be selected.
            frm.Show()
            frm.Controls("txtX").Text = "40"
            frm.Controls("txtY").Text = "100"
            CType(frm.Controls("btnMove"), Button).PerformClick()
            Assert.Equal(New Point(40, 100), frm.Controls("lblmoves").Location)
            Assert.Equal("{X=40,Y=100}", frm.Controls("lblmoves").Text)
        End Using
    End Sub

    <Fact>
    Public Sub EmptyXBoxThrowsAndLabelStays()
        Using frm As New Form1
            frm.Show()
            frm.Controls("txtY").Text = "100"
            Assert.Throws(Of InvalidCastException)(Sub() CType(frm.Controls("btnMove"), Button).PerformClick())
            Assert.Equal(New Point(0, 0), frm.Controls("lblmoves").Location)
            Assert.Equal("{X=0,Y=0}", frm.Controls("lblmoves").Text)
        End Using
    End Sub

End Class
