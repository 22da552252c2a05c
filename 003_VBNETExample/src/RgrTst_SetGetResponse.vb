''' <summary>
''' Edits a sensor's frequency response: the caller fills Response, and after OK reads back the
''' edited points and their count, numPts. Cancel (or closing) leaves both as they were.
''' </summary>
Public Class RgrTst_SetGetResponse

    Public Response() As LB2_Declarations.ResponsePoints
    Public numPts As Integer

    Private Sub RgrTst_SetGetResponse_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The sensor's points fill Response from its start; the unused entries after them are zero.
        For Each pt As LB2_Declarations.ResponsePoints In Response
            If pt.Frequency <= 0 Then Exit For
            dgvResponse.Rows.Add(pt.Frequency, pt.Response)
        Next
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        dgvResponse.EndEdit()

        ' The grid's last row is the empty line for adding a point. The array keeps at least one
        ' element, since callers pass its first one. An empty cell counts as 0.
        numPts = dgvResponse.Rows.Count - 1
        ReDim Response(Math.Max(numPts, 1) - 1)
        For i As Integer = 0 To numPts - 1
            Response(i).Frequency = CDbl(dgvResponse.Rows(i).Cells(0).Value)
            Response(i).Response = CDbl(dgvResponse.Rows(i).Cells(1).Value)
        Next

        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

End Class
