''' <summary>
''' Tests frmMain in two ways: one clicks btnFindMaxes on a shown form and expects 15 in both max
''' boxes, and the others call OurMax directly on small arrays.
''' </summary>
Public Class FrmMainTests

    <Fact>
    Public Sub FindMaxesFillsBothBoxesWith15()
        Using form As New ArrayExample2.frmMain()
            ' PerformClick only raises Click when the button can be selected, which requires the
            ' form to be visible.
            form.Show()
            CType(form.Controls("btnFindMaxes"), Button).PerformClick()
            Assert.Equal("15", form.Controls("txtVBMax").Text)
            Assert.Equal("15", form.Controls("txtOurMax").Text)
        End Using
    End Sub

    <Fact>
    Public Sub OurMaxReturnsTheLargestWhereverItStands()
        Using form As New ArrayExample2.frmMain()
            ' Places the maximum last here and first in the next array.
            Assert.Equal(7, form.OurMax({-3, 5, 2, 7}))
            Assert.Equal(9, form.OurMax({9, -1, 4}))
        End Using
    End Sub

    <Fact>
    Public Sub OurMaxOfAnEmptyArrayThrows()
        Using form As New ArrayExample2.frmMain()
            Assert.Throws(Of IndexOutOfRangeException)(Function() form.OurMax({}))
        End Using
    End Sub

End Class
