' Connects to a robot controller through the ORiN2 CAO objects and reads a numbered run of P and F
' variables into the dgvOriginal grid. Connecting stores the workspace and controller in the
' form-level fields CaoWs and CaoCtrl, which the read and disconnect handlers then reuse. A
' successful connect enables tabOrbit, a confirmed read fills the grid and enables
' btnOrbitCorrection, and disconnect releases both COM objects and restores the buttons. The
' checkboxes switch the optional area, J7 and J8 start-number boxes on or off, and the read
' handler consults them again.
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
    Private Sub chkJ7PosNo_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkJ7PosNo.CheckedChanged
        ' CheckState converts to Boolean, so Unchecked (0) disables the box and any nonzero state
        ' enables it.
        txtJ7PosNo.Enabled = chkJ7PosNo.CheckState
    End Sub
    Private Sub chkJ8PosNo_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkJ8PosNo.CheckedChanged
        txtJ8PosNo.Enabled = chkJ8PosNo.CheckState
    End Sub
    Private Sub chkAreaDataNo_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkAreaDataNo.CheckedChanged
        txtAreaDataNo.Enabled = chkAreaDataNo.CheckState
    End Sub

    Private Sub btnConnect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnConnect.Click
        Try
            'Create Workspace
            CaoWs = CaoEng.Workspaces.Item(0)

            'Create Controller
            CaoCtrl = CaoWs.AddController("RC0", "CaoProv.DENSO.NetwoRC", "", "Conn=" & cmbParameter.Text)

            'Parameter Check
            Dim strVersion As String
            ' The value is never used; the read makes the controller answer, so a bad connection
            ' string throws here before any button changes.
            strVersion = CaoCtrl.AddVariable("@VERSION", "@IfNotMember=True").Value

            btnConnect.Enabled = False
            btnDisconnect.Enabled = True
            tabOrbit.Enabled = True
        Catch ex As Exception
            MsgBox("RobotController Connect Failure." & vbCrLf & ex.Message, MsgBoxStyle.Critical)
            ' The controller is released before its workspace, and both fields are reset to
            ' Nothing so the next connect starts fresh.
            If CaoWs IsNot Nothing Then CaoWs.Controllers.Clear()
            If CaoCtrl IsNot Nothing Then Runtime.InteropServices.Marshal.ReleaseComObject(CaoCtrl)
            CaoCtrl = Nothing
            If CaoWs IsNot Nothing Then Runtime.InteropServices.Marshal.ReleaseComObject(CaoWs)
            CaoWs = Nothing
        End Try
    End Sub
    Private Sub btnDisconnect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDisconnect.Click
        ' Every following step runs even if an earlier one fails, so the buttons always return to
        ' the disconnected state.
        On Error Resume Next
        CaoCtrl.Variables.Clear()
        CaoWs.Controllers.Clear()
        System.Runtime.InteropServices.Marshal.ReleaseComObject(CaoCtrl)
        CaoCtrl = Nothing
        System.Runtime.InteropServices.Marshal.ReleaseComObject(CaoWs)
        CaoWs = Nothing
        tabOrbit.Enabled = False
        btnDisconnect.Enabled = False
        btnConnect.Enabled = True
    End Sub
    Private Sub btnVariableRead_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVariableRead.Click

        Dim nAREA, nCount As Integer
        Dim nJ7, nJ8 As Integer
        Dim nPosIndex As Integer
        Dim strMSG As String
        Dim nJ7Position, nJ8Position As Single
        Dim nRobotPosNUM As Integer

        Try

            ' The implicit Text-to-Integer conversion throws on non-numeric input, which the Catch
            ' reports; accepted counts are 4 through 200.
            nCount = txtPositionCount.Text
            If nCount > 3 And nCount <= 200 Then
                nRobotPosNUM = txtRobotPosNo.Text
                ' For a start of 10 and a count of 5, the message reads "Position : P[10] ~
                ' P[14]".
                strMSG = "Position : P[" & nRobotPosNUM & "] ~ P[" & nRobotPosNUM + (nCount - 1) & "]"
                If chkAreaDataNo.CheckState Then
                    nAREA = txtAreaDataNo.Text
                    strMSG = strMSG & vbCrLf & "Area : P[" & nAREA & "] ~ P[" & nAREA + (nCount - 1) & "]"
                End If
                If chkJ7PosNo.CheckState Then
                    nJ7 = txtJ7PosNo.Text
                    strMSG = strMSG & vbCrLf & "J7 : F[" & nJ7 & "] ~ F[" & nJ7 + (nCount - 1) & "]"
                End If
                If chkJ8PosNo.CheckState Then
                    nJ8 = txtJ8PosNo.Text
                    strMSG = strMSG & vbCrLf & "J8 : F[" & nJ8 & "] ~ F[" & nJ8 + (nCount - 1) & "]"
                End If

                If MsgBox("Variable Read OK?" & vbCrLf & vbCrLf & strMSG, MsgBoxStyle.Question + MsgBoxStyle.OkCancel + MsgBoxStyle.DefaultButton2, "OrbitGenarate") = MsgBoxResult.Ok Then
                    dgvOriginal.Rows.Clear()

                    Dim PosVar As ORiN2.interop.CAO.CaoVariable
                    Dim FnoVar As ORiN2.interop.CAO.CaoVariable
                    Dim P_Elem() As Single
                    Dim P_Area() As Single
                    ' One variable object per prefix is reused, and each loop pass points it at a
                    ' different index by setting ID before reading Value.
                    PosVar = CaoCtrl.AddVariable("P*", "@IfNotMember=True")
                    FnoVar = CaoCtrl.AddVariable("F*", "@IfNotMember=True")

                    For nPosIndex = 0 To nCount - 1
                        PosVar.ID = nRobotPosNUM + nPosIndex
                        P_Elem = PosVar.Value
                        If chkAreaDataNo.CheckState Then
                            PosVar.ID = (nAREA + nPosIndex)
                            P_Area = PosVar.Value
                        Else
                            ' Without an area number, every row gets this fixed array in place of
                            ' controller data.
                            P_Area = New Single() {4, 4, 4, 4, 0, 0, 0}
                        End If

                        If chkJ7PosNo.CheckState Then
                            FnoVar.ID = (nJ7 + nPosIndex)
                            ' With a box unchecked, its start number stays 0 and the matching
                            ' column is written as 0.
                            nJ7Position = FnoVar.Value
                        Else
                            nJ7Position = 0
                        End If
                        If chkJ8PosNo.CheckState Then
                            FnoVar.ID = (nJ8 + nPosIndex)
                            nJ8Position = FnoVar.Value
                        Else
                            nJ8Position = 0
                        End If
                        ' For a count of 5, indexes 0 and 4 are the endpoints and get False, 100,
                        ' 1, while indexes 1 to 3 get True, 100, 0. Only the first seven position
                        ' elements and the first six area elements are copied.
                        If nPosIndex = 0 Or nPosIndex = nCount - 1 Then
                            dgvOriginal.Rows.Add(New String() {nPosIndex + 1, P_Elem(0), P_Elem(1), P_Elem(2), P_Elem(3), P_Elem(4), P_Elem(5), P_Elem(6), False, 100, 1, nJ7Position, nJ8Position, CInt(txtToolNo.Text), P_Area(0), P_Area(1), P_Area(2), P_Area(3), P_Area(4), P_Area(5), CInt(txtIONo.Text)})
                        Else
                            dgvOriginal.Rows.Add(New String() {nPosIndex + 1, P_Elem(0), P_Elem(1), P_Elem(2), P_Elem(3), P_Elem(4), P_Elem(5), P_Elem(6), True, 100, 0, nJ7Position, nJ8Position, CInt(txtToolNo.Text), P_Area(0), P_Area(1), P_Area(2), P_Area(3), P_Area(4), P_Area(5), CInt(txtIONo.Text)})
                        End If
                    Next nPosIndex
                    ' Enabled only after every row has been added without an exception.
                    btnOrbitCorrection.Enabled = True
                End If
            Else
                MsgBox("RobotPositionCount Error")
            End If
        Catch f As Exception
            MsgBox(f.Message, MsgBoxStyle.Critical, "OrbitGenarate")
            ' Rows already added are discarded, so a failed read leaves the grid empty rather than
            ' partial.
            dgvOriginal.Rows.Clear()
        End Try

    End Sub

End Class
