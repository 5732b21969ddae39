''' <summary>
''' Shows the largest value of a fixed integer array twice, once from LINQ's Max and once from
''' OurMax, so the two results (15 here) can be compared.
''' </summary>
Public Class frmMain

    Private Sub btnFindMaxes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFindMaxes.Click

        Dim numbers As Integer() = {4, 1, 6, 3, 9, 15}

        txtVBMax.Text = numbers.Max().ToString()

        txtOurMax.Text = OurMax(numbers).ToString()

    End Sub

    Public Function OurMax(ByVal inNumbers As Integer()) As Integer

        ' Seeding with the first element requires a non-empty array, since an empty one throws
        ' IndexOutOfRangeException; the loop then scans from index 1.
        Dim currentMax As Integer = inNumbers(0)

        For i As Integer = 1 To inNumbers.Count() - 1

            If inNumbers(i) > currentMax Then

                currentMax = inNumbers(i)

            End If

        Next

        Return currentMax

    End Function

End Class
