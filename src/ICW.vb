''' <summary>
''' Lets the user pick a background color for this form by clicking picture boxes, then saves that
''' choice when Button1 is clicked. The chosen color is kept only in the form's own BackColor, which
''' Button1 reads back and matches against five known colors. For a matching color, Button1 stores a
''' color name in My.Settings.Back, sets My.Settings.ICW to "No" and saves both. It also makes this
''' form invisible, shows ICW2 and gives Form1 the same color. On load, the form starts Teal.
''' </summary>
Public Class ICW

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        ' PictureBox1 sets Teal directly rather than copying its own BackColor, so its click
        ' always gives a color Button1 recognizes.
        Me.BackColor = Color.Teal
    End Sub

    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        Me.BackColor = PictureBox2.BackColor
    End Sub

    Private Sub PictureBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3.Click
        Me.BackColor = PictureBox3.BackColor
    End Sub

    Private Sub PictureBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox4.Click
        Me.BackColor = PictureBox4.BackColor
    End Sub

    Private Sub PictureBox5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox5.Click
        Me.BackColor = PictureBox5.BackColor
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Each branch maps a color to a stored name, for example DodgerBlue to "Blue". A BackColor
        ' outside the five leaves the settings unchanged and ICW2 unshown.
        If Me.BackColor = Color.Teal Then
            My.Settings.Back = "Teal"
            ' Opacity 0 hides the form while it stays open.
            Me.Opacity = 0
            ICW2.Show()
            My.Settings.ICW = "No"
            ' Save writes both Back and ICW together, so both values must be set before this call.
            My.Settings.Save()
            Form1.BackColor = Color.Teal
        Else
            If Me.BackColor = Color.Chartreuse Then
                My.Settings.Back = "Green"
                Me.Opacity = 0
                ICW2.Show()
                My.Settings.ICW = "No"
                My.Settings.Save()
                Form1.BackColor = Color.Chartreuse
            Else
                If Me.BackColor = Color.DodgerBlue Then
                    My.Settings.Back = "Blue"
                    Me.Opacity = 0
                    ICW2.Show()
                    My.Settings.ICW = "No"
                    My.Settings.Save()
                    Form1.BackColor = Color.DodgerBlue
                Else
                    If Me.BackColor = Color.Fuchsia Then
                        My.Settings.Back = "Pink"
                        Me.Opacity = 0
                        ICW2.Show()
                        My.Settings.ICW = "No"
                        My.Settings.Save()
                        Form1.BackColor = Color.Fuchsia
                    Else
                        If Me.BackColor = Color.BlueViolet Then
                            My.Settings.Back = "Purple"
                            Me.Opacity = 0
                            ICW2.Show()
                            My.Settings.ICW = "No"
                            My.Settings.Save()
                            Form1.BackColor = Color.BlueViolet
                        End If
                    End If
                End If
            End If
        End If
    End Sub

    Private Sub ICW_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Both branches set Teal, so the form opens Teal whatever Back holds.
        If My.Settings.Back = "Teal" Then
            Me.BackColor = Color.Teal
        Else
            Me.BackColor = Color.Teal
        End If
    End Sub
End Class
