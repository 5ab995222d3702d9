' Turns the orbit rows in dgvOriginal into a non-stop path through the CAO object CaoCtrl and
' shows the result. The click handler packs each row into position and area arrays, then calls
' InitNonStopPathLib and GenerateNonStopPath. It fills dgvPosOrbit with the returned points and
' dgvAreaOrbit with the rows flagged in column 8. txtTriggerCount holds the flagged-row count, and
' the two CheckedChanged handlers read it back to decide whether the J7/J8 area number boxes may
' be enabled.
Imports ORiN2.interop.CAO

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    Private Sub btnOrbitCorrection_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOrbitCorrection.Click
        Try
            ' Both arrays are sized by the row count and filled at the 1-based number in column 0,
            ' so each number must lie in 1..Rows.Count. An out-of-range or non-numeric cell throws
            ' into the Catch below, and a repeated number overwrites an earlier entry.
            Dim posOrbit(dgvOriginal.Rows.Count - 1) As Object
            Dim areaOrbit(dgvOriginal.Rows.Count - 1) As Object

            ' Each position entry has 12 elements: columns 1-6 as Single, then columns 7, 11 and
            ' 12, column 9 times 0.01 (a cell of 80 becomes 0.8), then columns 10 and 13. The
            ' result grid below reads these same indices back.
            For Each row As DataGridViewRow In dgvOriginal.Rows

                '// 元軌道データ取得
                posOrbit(CInt(row.Cells(0).Value) - 1) = New Object() {CSng(row.Cells(1).Value), _
                                                          CSng(row.Cells(2).Value), _
                                                          CSng(row.Cells(3).Value), _
                                                          CSng(row.Cells(4).Value), _
                                                          CSng(row.Cells(5).Value), _
                                                          CSng(row.Cells(6).Value), _
                                                          CInt(row.Cells(7).Value), _
                                                          CSng(row.Cells(11).Value), _
                                                          CSng(row.Cells(12).Value), _
                                                          CSng(CSng(row.Cells(9).Value) * 0.01), _
                                                          CInt(row.Cells(10).Value), _
                                                          CInt(row.Cells(13).Value)}
                ' The area entry for the same index holds the six values in columns 14-19.
                areaOrbit(CInt(row.Cells(0).Value) - 1) = New Object() {CSng(row.Cells(14).Value), _
                                                           CSng(row.Cells(15).Value), _
                                                           CSng(row.Cells(16).Value), _
                                                           CSng(row.Cells(17).Value), _
                                                           CSng(row.Cells(18).Value), _
                                                           CSng(row.Cells(19).Value)}
            Next


            ' GenerateNonStopPath receives both arrays, the row count, the speed text times 0.01
            ' ("50" gives 0.5), the correction factor and an integer method code. A non-numeric
            ' text box throws before the call.
            CaoCtrl.Execute("InitNonStopPathLib")
            '//軌道補正計算処理実行
            Dim coOrbit As Object() = CaoCtrl.Execute("GenerateNonStopPath", _
                                                    New Object() {posOrbit, areaOrbit, _
                                                     dgvOriginal.Rows.Count, _
                                                     CSng(txtExtSpeed.Text) * 0.01, _
                                                     CSng(txtCorrectionFactor.Text), _
                                                     CInt(txtCorrectionMethod.Text)})

            ' The result grids are emptied only after the call returns, so a failing call leaves
            ' their earlier contents in place.
            dgvPosOrbit.Rows.Clear()
            dgvAreaOrbit.Rows.Clear()

            For i As Integer = 0 To UBound(coOrbit)
                ' Each point is shown in the original grid's column order: element 9 is multiplied
                ' by 100 to undo the scaling above, and elements 7 and 8 follow 10, matching
                ' columns 11 and 12. "0.###" keeps up to three decimals, so 12.34567 shows as
                ' 12.346.
                dgvPosOrbit.Rows.Add(i + 1, _
                                    Format(coOrbit(i)(0), "0.###"), _
                                    Format(coOrbit(i)(1), "0.###"), _
                                    Format(coOrbit(i)(2), "0.###"), _
                                    Format(coOrbit(i)(3), "0.###"), _
                                    Format(coOrbit(i)(4), "0.###"), _
                                    Format(coOrbit(i)(5), "0.###"), _
                                    coOrbit(i)(6), _
                                    coOrbit(i)(9) * 100, _
                                    coOrbit(i)(10), _
                                    coOrbit(i)(7), _
                                    coOrbit(i)(8), _
                                    coOrbit(i)(11))
            Next

            ' Shows the number of returned points, not the number of input rows.
            txtPositionCountW.Text = UBound(coOrbit) + 1

            Dim orgAreaCnt As Integer = 0
            For Each row As DataGridViewRow In dgvOriginal.Rows
                '個別領域は連続軌道データに展開はしない
                If CBool(row.Cells(8).Value) Then
                    dgvAreaOrbit.Rows.Add(orgAreaCnt + 1, _
                                                                CSng(row.Cells(1).Value), _
                                                                CSng(row.Cells(2).Value), _
                                                                CSng(row.Cells(3).Value), _
                                                                CSng(row.Cells(4).Value), _
                                                                CSng(row.Cells(5).Value), _
                                                                CSng(row.Cells(6).Value), _
                                                                CInt(row.Cells(7).Value), _
                                                                CSng(row.Cells(11).Value), _
                                                                CSng(row.Cells(12).Value), _
                                                                CSng(row.Cells(14).Value), _
                                                                CSng(row.Cells(15).Value), _
                                                                CSng(row.Cells(16).Value), _
                                                                CSng(row.Cells(17).Value), _
                                                                CSng(row.Cells(18).Value), _
                                                                CSng(row.Cells(19).Value), _
                                                                CInt(row.Cells(20).Value))
                    orgAreaCnt += 1
                End If
            Next

            ' Set before the check boxes are copied, because copying a changed CheckState raises
            ' CheckedChanged, and that handler parses this text.
            txtTriggerCount.Text = orgAreaCnt

            Dim areaExists As Boolean = orgAreaCnt > 0
            txtAreaPosNoW.Enabled = areaExists
            txtAreaDataNoW.Enabled = areaExists
            chkJ7PosNoW.CheckState = chkJ7PosNo.CheckState
            chkJ8PosNoW.CheckState = chkJ8PosNo.CheckState
            ' CheckState And a Boolean is a bitwise And with True (-1) or False (0), so a checked
            ' box enables the field only when at least one area row exists.
            txtJ7AreaNo.Enabled = CBool(chkJ7PosNoW.CheckState And areaExists)
            txtJ8AreaNo.Enabled = CBool(chkJ8PosNoW.CheckState And areaExists)

            tabOrbit.SelectedIndex = 1

        Catch ex As Exception
            ' Only the position grid is cleared here; the area grid and the counters keep what
            ' they held when the exception was raised.
            MsgBox(ex.Message, MsgBoxStyle.Critical, "OrbitGenarate")
            dgvPosOrbit.Rows.Clear()
        End Try
    End Sub

    Private Sub chkJ7PosNoW_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkJ7PosNoW.CheckedChanged
        ' The CheckState value converts to True for any state other than Unchecked.
        txtJ7PosNoW.Enabled = chkJ7PosNoW.CheckState
        ' CInt throws if txtTriggerCount does not hold a number.
        txtJ7AreaNo.Enabled = CBool(chkJ7PosNoW.CheckState And (CInt(txtTriggerCount.Text) > 0))
    End Sub

    Private Sub chkJ8PosNoW_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkJ8PosNoW.CheckedChanged
        ' Same rule as the J7 handler, applied to the J8 boxes.
        txtJ8PosNoW.Enabled = chkJ8PosNoW.CheckState
        txtJ8AreaNo.Enabled = CBool(chkJ8PosNoW.CheckState And (CInt(txtTriggerCount.Text) > 0))
    End Sub
End Class
