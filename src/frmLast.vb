''' <summary>
''' Fills its grid from the reply held in MainReturnStr when it loads, one row per record, and then
''' shows the record count. Any error during loading is reported in a message box.
''' </summary>
Public Class frmLast

    Dim i, j, k As Integer
    Dim lines() As String
    Dim curline() As String

    Private Sub frmLast_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            j = 0
            If MainReturnStr <> "" Then
                lines = Split(MainReturnStr, "</br>")
                ' Each record is followed by "</br>", so Split leaves an empty last piece, and
                ' stopping at UBound - 1 skips it: "a</br>b</br>" gives three pieces and rows for
                ' the first two only.
                For i = 0 To UBound(lines) - 1
                    curline = lines(i).Split(",")
                    j = dgvdetail.Rows.Add()
                    ' Only the first nine fields are shown. A record with fewer fields throws,
                    ' which stops loading at that row and leaves the count label unset.
                    For k = 0 To 8
                        dgvdetail.Rows(j).Cells(k).Value = curline(k)
                    Next
                Next i
            End If

            ' Minus one leaves out the empty new-entry row that the grid keeps last, so two
            ' records read "2 Records".
            lblcount.Text = dgvdetail.Rows.Count - 1 & " Records"

        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace, MsgBoxStyle.OkOnly, "Error in Load")
        End Try
    End Sub

    Private Sub btnclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnclose.Click
        Me.Close()
    End Sub
End Class
