Imports Xunit

''' <summary>
''' xUnit tests that drive Form1 as a game of craps through its labels, its roll button and the
''' visibility of GroupBox2, which marks whether a point is set. One test checks the opening state.
''' The other clicks the roll button repeatedly, captures the display before each click, and checks
''' the new dice and result against the craps rules.
''' </summary>
Public Class Form1Tests

    <Fact>
    Public Sub OpensReadyForTheFirstRoll()
        Using form As New Form1()
            form.Show()
            Assert.Equal("Craps", form.Text)
            Assert.Equal("0", form.lblDie1.Text)
            Assert.Equal("0", form.lblDie2.Text)
            Assert.Equal("Roll!", form.lblResult.Text)
            Assert.False(form.GroupBox2.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub EveryRollFollowsTheRules()
        ' Collects the distinct outcome names so that the loop can stop once all six have
        ' occurred.
        Dim seen As New HashSet(Of String)
        Using form As New Form1()
            form.Show()
            For click As Integer = 1 To 5000
                ' These are captured before the click because the rules for the new roll depend on
                ' whether a point was already showing and what it was.
                Dim pointShown As Boolean = form.GroupBox2.Visible
                Dim pointBefore As String = form.lblPoint.Text
                Dim resultBefore As String = form.lblResult.Text
                form.Button1.PerformClick()

                Dim die1 As Integer = CInt(form.lblDie1.Text)
                Dim die2 As Integer = CInt(form.lblDie2.Text)
                Assert.InRange(die1, 1, 6)
                Assert.InRange(die2, 1, 6)
                Dim roll As Integer = die1 + die2
                Dim outcome As String

                ' With no point showing, this is a come-out roll. For example, 5 + 3 = 8 sets the
                ' point, shows "8" in lblPoint and makes GroupBox2 visible.
                If Not pointShown Then
                    Select Case roll
                        Case 7, 11
                            outcome = "come-out win"
                            Assert.Equal("You win!", form.lblResult.Text)
                            Assert.False(form.GroupBox2.Visible)
                        Case 2, 3, 12
                            outcome = "come-out loss"
                            Assert.Equal("You lose!", form.lblResult.Text)
                            Assert.False(form.GroupBox2.Visible)
                        Case Else
                            outcome = "point set"
                            Assert.Equal("Roll point!", form.lblResult.Text)
                            Assert.Equal(CStr(roll), form.lblPoint.Text)
                            Assert.True(form.GroupBox2.Visible)
                    End Select
                ElseIf roll = CInt(pointBefore) Then
                    outcome = "point made"
                    Assert.Equal("You win!", form.lblResult.Text)
                    Assert.False(form.GroupBox2.Visible)
                ElseIf roll = 7 Then
                    outcome = "seven-out"
                    Assert.Equal("You lose!", form.lblResult.Text)
                    Assert.False(form.GroupBox2.Visible)
                Else
                    ' Any roll other than the point or 7 leaves the result and point labels
                    ' exactly as they were.
                    outcome = "no decision"
                    Assert.Equal(resultBefore, form.lblResult.Text)
                    Assert.Equal(pointBefore, form.lblPoint.Text)
                    Assert.True(form.GroupBox2.Visible)
                End If

                seen.Add(outcome)
                If seen.Count = 6 Then Exit For
            Next
        End Using
        ' This fails if 5000 clicks never produced every one of the six outcomes.
        Assert.Equal(6, seen.Count)
    End Sub

End Class
