' Writes trajectory and area data from two grids into the robot controller's P (position) and F
' variables when the write button is clicked. First it reads the start numbers and counts from the
' write tab and builds a confirmation listing every target range. Only after the user confirms
' does it write. It takes a P handle and an F handle from the shared CaoCtrl connection and reuses
' them, setting ID and then Value for each write. Any failure along the way ends up in one error
' message box.
Imports ORiN2.interop.CAO

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    '-----------------------------------------------------------------------------------------------------------------------
    'Declare variables
    '-----------------------------------------------------------------------------------------------------------------------

    '**************************************************************************************************************************
    'Single Control Section
    '**************************************************************************************************************************

#Region "----------Single Control Section----------"

    '-----------------------------------------------------------------------------------------------------------------------
    'Variable -> Variable Write
    '-----------------------------------------------------------------------------------------------------------------------
    Private Sub btnVariableWrite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVariableWrite.Click

        ' Any exception lands in the handler at the end. That includes CInt on empty or
        ' non-numeric text, a failed AddVariable, or a bad grid cell.
        Try
            Dim intPosCount, intRobotPosNo, intTriggerCount As Integer
            Dim intJ7PosNo, intJ8PosNo As Integer
            Dim strMessageBox As String

            ' CInt rounds decimal text to even, so "2.5" becomes 2. Blank text throws before
            ' anything is shown.
            intPosCount = CInt(txtPositionCountW.Text)
            intRobotPosNo = CInt(txtRobotPosNoW.Text)
            intTriggerCount = CInt(txtTriggerCount.Text)

            ' For a start of 10 and a count of 5, this shows P[10] ~ P[14], since the last index
            ' is start + count - 1.
            strMessageBox = "Position : P[" & intRobotPosNo & "] ~ P[" & intRobotPosNo + (intPosCount - 1) & "]"
            ' The move parameter text is parsed again here and once more per row in the loop. A
            ' change to that text box therefore affects both places.
            strMessageBox = strMessageBox & vbCrLf & "MoveParam : P[" & CInt(txtMoveParam.Text) & "] ~ P[" & CInt(txtMoveParam.Text) + (intPosCount - 1) & "]"

            ' The write tab's check boxes decide, the ones the write loop tests. CheckState is read
            ' as a Boolean, so Indeterminate counts as checked, the same as Checked.
            If chkJ7PosNoW.CheckState Then
                intJ7PosNo = CInt(txtJ7PosNoW.Text)
                strMessageBox = strMessageBox & vbCrLf & "J7 : F[" & intJ7PosNo & "] ~ F[" & intJ7PosNo + (intPosCount - 1) & "]"
            End If

            If chkJ8PosNoW.CheckState Then
                intJ8PosNo = CInt(txtJ8PosNoW.Text)
                strMessageBox = strMessageBox & vbCrLf & "J8 : F[" & intJ8PosNo & "] ~ F[" & intJ8PosNo + (intPosCount - 1) & "]"
            End If

            ' A trigger count of zero or less drops every area line from the message. The area
            ' loop below does not test this count and writes whatever rows its grid holds.
            If intTriggerCount > 0 Then
                Dim intAreaPosNo As Integer
                intAreaPosNo = CInt(txtAreaPosNoW.Text)

                strMessageBox = strMessageBox & vbCrLf & vbCrLf & "Area : P[" & intAreaPosNo & "] ~ P[" & intAreaPosNo + (intTriggerCount - 1) & "]"
                strMessageBox = strMessageBox & vbCrLf & "AreaData : P[" & CInt(txtAreaDataNoW.Text) & "] ~ P[" & CInt(txtAreaDataNoW.Text) + (intTriggerCount - 1) & "]"

                ' The area F ranges use the text boxes' Enabled state, the same test the area loop
                ' applies.
                If txtJ7AreaNo.Enabled = True Then
                    strMessageBox = strMessageBox & vbCrLf & "AreaJ7 : F[" & CInt(txtJ7AreaNo.Text) & "] ~ F[" & CInt(txtJ7AreaNo.Text) + (intTriggerCount - 1) & "]"
                End If

                If txtJ8AreaNo.Enabled = True Then
                    strMessageBox = strMessageBox & vbCrLf & "AreaJ8 : F[" & CInt(txtJ8AreaNo.Text) & "] ~ F[" & CInt(txtJ8AreaNo.Text) + (intTriggerCount - 1) & "]"
                End If
            End If

            ' vbDefaultButton2 makes Cancel the default, so pressing Enter does not start a write.
            Dim ansWrite As MsgBoxResult = MsgBox("Variable Write OK?" & vbCrLf & vbCrLf & strMessageBox, vbOKCancel + vbQuestion + vbDefaultButton2, "OrbitGenarate")

            ' Cancel or closing the dialog returns without touching the controller.
            If ansWrite = MsgBoxResult.Ok Then

                Dim PosVar As CaoVariable
                Dim FnoVar As CaoVariable

                '★変数定義-------------------------------------------------------------------------------------------------------
                PosVar = CaoCtrl.AddVariable("P*", "@IfNotMember=True")
                ' Both handles serve every write below. Each write sets ID first, so the next
                ' Value assignment goes to that number.
                FnoVar = CaoCtrl.AddVariable("F*", "@IfNotMember=True")
                '----------------------------------------------------------------------------------------------------------------

                'Orbit
                For Each dgvPccRow As DataGridViewRow In dgvPosOrbit.Rows
                    '★Move---------------------------------------------------------------------------------------------------------
                    PosVar.ID = CInt(txtRobotPosNoW.Text) + (CInt(dgvPccRow.Cells(0).Value) - 1)
                    ' A position is seven elements: six Singles from columns 1 to 6 and an Integer
                    ' from column 7.
                    PosVar.Value = New Object() _
                                {CSng(dgvPccRow.Cells(1).Value), CSng(dgvPccRow.Cells(2).Value), CSng(dgvPccRow.Cells(3).Value), CSng(dgvPccRow.Cells(4).Value), _
                                 CSng(dgvPccRow.Cells(5).Value), CSng(dgvPccRow.Cells(6).Value), CInt(dgvPccRow.Cells(7).Value)}

                    PosVar.ID = CInt(txtMoveParam.Text) + (CInt(dgvPccRow.Cells(0).Value) - 1)
                    ' Move parameters fill the same seven-element shape. Columns 8, 9 and 12 are
                    ' read as Integers, and four zeros pad the rest.
                    PosVar.Value = New Object() {CInt(dgvPccRow.Cells(8).Value), CInt(dgvPccRow.Cells(9).Value), CInt(dgvPccRow.Cells(12).Value), _
                                                  0, 0, 0, 0}

                    If chkJ7PosNoW.CheckState Then
                        ' J7 and J8 values use the same row-number offset as the positions, from
                        ' columns 10 and 11.
                        FnoVar.ID = CInt(txtJ7PosNoW.Text) + (CInt(dgvPccRow.Cells(0).Value) - 1)
                        FnoVar.Value = CSng(dgvPccRow.Cells(10).Value)
                    End If
                    If chkJ8PosNoW.CheckState Then
                        FnoVar.ID = CInt(txtJ8PosNoW.Text) + (CInt(dgvPccRow.Cells(0).Value) - 1)
                        FnoVar.Value = CSng(dgvPccRow.Cells(11).Value)
                    End If
                Next

                'Area
                For Each dgvAOrbitRow As DataGridViewRow In dgvAreaOrbit.Rows
                    '★Area---------------------------------------------------------------------------------------------------------
                    PosVar.ID = CInt(txtAreaPosNoW.Text) + (CInt(dgvAOrbitRow.Cells(0).Value) - 1)
                    PosVar.Value = New Object() _
                                {CSng(dgvAOrbitRow.Cells(1).Value), CSng(dgvAOrbitRow.Cells(2).Value), CSng(dgvAOrbitRow.Cells(3).Value), CSng(dgvAOrbitRow.Cells(4).Value), _
                                 CSng(dgvAOrbitRow.Cells(5).Value), CSng(dgvAOrbitRow.Cells(6).Value), CInt(dgvAOrbitRow.Cells(7).Value)}

                    PosVar.ID = CInt(txtAreaDataNoW.Text) + (CInt(dgvAOrbitRow.Cells(0).Value) - 1)
                    ' Area data holds columns 10 to 13 as Singles and column 16 as an Integer,
                    ' padded with two zeros to seven elements.
                    PosVar.Value = New Object() {CSng(dgvAOrbitRow.Cells(10).Value), CSng(dgvAOrbitRow.Cells(11).Value), CSng(dgvAOrbitRow.Cells(12).Value), CSng(dgvAOrbitRow.Cells(13).Value), CInt(dgvAOrbitRow.Cells(16).Value), 0, 0}

                    ' In this loop the extra-axis writes depend on the Enabled state of the text
                    ' boxes rather than the check boxes. They use the area's own F range, the one the
                    ' confirmation lists, so the trajectory's F values above stay; the sizes below
                    ' then take the same F variables.
                    If txtJ7AreaNo.Enabled = True Then
                        FnoVar.ID = CInt(txtJ7AreaNo.Text) + (CInt(dgvAOrbitRow.Cells(0).Value) - 1)
                        FnoVar.Value = CSng(dgvAOrbitRow.Cells(8).Value)
                    End If
                    If txtJ8AreaNo.Enabled = True Then
                        FnoVar.ID = CInt(txtJ8AreaNo.Text) + (CInt(dgvAOrbitRow.Cells(0).Value) - 1)
                        FnoVar.Value = CSng(dgvAOrbitRow.Cells(9).Value)
                    End If
                    If txtJ7AreaNo.Enabled = True Then
                        FnoVar.ID = CInt(txtJ7AreaNo.Text) + (CInt(dgvAOrbitRow.Cells(0).Value) - 1)
                        FnoVar.Value = CSng(dgvAOrbitRow.Cells(14).Value)
                    End If
                    If txtJ8AreaNo.Enabled = True Then
                        FnoVar.ID = CInt(txtJ8AreaNo.Text) + (CInt(dgvAOrbitRow.Cells(0).Value) - 1)
                        FnoVar.Value = CSng(dgvAOrbitRow.Cells(15).Value)
                    End If
                Next

                ' This is reached only after both loops finish without an exception.
                MsgBox("Variable Write Complete!", vbInformation + vbOKOnly, "OrbitGenarate")
            End If

        Catch ex As Exception
            ' Only the message is shown. Values written before the failing row stay on the
            ' controller.
            MsgBox(ex.Message, vbCritical + vbOKOnly, "OrbitGenarate")
        End Try
    End Sub

#End Region

End Class
