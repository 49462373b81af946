''' <summary>
''' Plays craps: each button click rolls two dice and decides a win, a loss or a point. GroupBox2's
''' visibility marks whether a point is set, and the shared point field holds that point between
''' clicks.
''' </summary>
Public Class Form1
    Private Shared point As Integer

    Public Shared Sub Main()
        Application.Run(New Form1())
    End Sub

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        'roll is a randomly generated number from 2 - 12
        Dim die1 As Integer
        Dim die2 As Integer
        Dim roll As Integer

        ' Rnd returns a value in [0,1), so Int(Rnd() * 6) + 1 gives each die 1 to 6.
        die1 = Int(Rnd() * 6) + 1
        die2 = Int(Rnd() * 6) + 1

        roll = die1 + die2

        lblDie1.Text = die1
        lblDie2.Text = die2

        ' Example: a first roll of 6 sets point 6; after that a 6 wins, a 7 loses, and any other
        ' roll leaves the box visible for another roll.
        If GroupBox2.Visible Then

            ' point
            If roll = point Then
                lblResult.Text = "You win!"
                GroupBox2.Visible = False

                ' crap
            ElseIf roll = 7 Then
                lblResult.Text = "You lose!"
                GroupBox2.Visible = False

            End If

            ' rules for... first roll
        Else
            ' crap
            If roll = 2 Or roll = 3 Or roll = 12 Then
                lblResult.Text = "You lose!"

                ' winner
            ElseIf roll = 7 Or roll = 11 Then
                lblResult.Text = "You win!"

                ' point
            Else
                point = roll
                lblPoint.Text = point
                GroupBox2.Visible = True
                lblResult.Text = "Roll point!"
            End If
        End If
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Seeds Rnd from the system timer so the rolls differ between runs.
        Randomize()
    End Sub
End Class
