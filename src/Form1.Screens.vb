' Sets up and lays out the form's screens and handles its image buttons. On load it sorts the
' primary screen into the "bassa" or "alta" size class in riso, stretches the four panels over the
' form and picks starting combo-box entries. Resize then reads riso to scale control sizes and
' positions from a base layout, and does nothing when riso matches neither class. Each image
' button is a pair of stacked picture boxes: MouseDown swaps to the pressed image, and MouseUp
' swaps back and then acts by exiting, showing a panel, or hiding one and resetting its combo box.
Imports System.Reflection
Imports System.IO


Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        ' Location is the file path of the running assembly, so dir is the folder that holds the
        ' program and its photos.
        dir = Path.GetDirectoryName(Assembly.GetExecutingAssembly().Location)

        ' And binds tighter than Or, so this reads as (320 high and 240 wide) or (240 high and 320
        ' wide), matching either orientation. The checks below follow the same pattern; a size
        ' matching none of them leaves riso unchanged, and Resize then skips all layout.
        If System.Windows.Forms.Screen.PrimaryScreen.Bounds.Height = 320 And System.Windows.Forms.Screen.PrimaryScreen.Bounds.Width = 240 Or System.Windows.Forms.Screen.PrimaryScreen.Bounds.Height = 240 And System.Windows.Forms.Screen.PrimaryScreen.Bounds.Width = 320 Then
            riso = "bassa"
        End If
        If System.Windows.Forms.Screen.PrimaryScreen.Bounds.Height = 640 And System.Windows.Forms.Screen.PrimaryScreen.Bounds.Width = 480 Or System.Windows.Forms.Screen.PrimaryScreen.Bounds.Height = 480 And System.Windows.Forms.Screen.PrimaryScreen.Bounds.Width = 640 Then
            riso = "bassa"
        End If

        ' The 400 and 800 sizes fall in the alta class, whose layout in Resize uses a 240 by 400
        ' base.
        If System.Windows.Forms.Screen.PrimaryScreen.Bounds.Height = 400 And System.Windows.Forms.Screen.PrimaryScreen.Bounds.Width = 240 Or System.Windows.Forms.Screen.PrimaryScreen.Bounds.Height = 240 And System.Windows.Forms.Screen.PrimaryScreen.Bounds.Width = 400 Then
            riso = "alta"
        End If
        If System.Windows.Forms.Screen.PrimaryScreen.Bounds.Height = 800 And System.Windows.Forms.Screen.PrimaryScreen.Bounds.Width = 480 Or System.Windows.Forms.Screen.PrimaryScreen.Bounds.Height = 480 And System.Windows.Forms.Screen.PrimaryScreen.Bounds.Width = 800 Then
            riso = "alta"
        End If

        ' Filling the form lets each panel act as a full screen that is shown or hidden over the
        ' rest.
        Panel1.Dock = DockStyle.Fill
        Panel2.Dock = DockStyle.Fill
        Panel3.Dock = DockStyle.Fill
        Panel4.Dock = DockStyle.Fill

        ' Panel1 is shown here only while vedi is 0; vedi is set to 1 right after, so this runs
        ' once unless something resets vedi.
        If vedi = 0 Then

            Panel1.Visible = True
        End If

        vedi = 1
        ' These are the starting entries; PictureBox12 and PictureBox17 restore the same values
        ' when they close Panel2 and Panel3.
        ComboBox1.SelectedItem = "Abete"
        ComboBox2.SelectedItem = "Acidità gastrica"
    End Sub


   
    Private Sub Form1_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Resize

        Dim landscapeScaleV As Double
        Dim scaleV As Double
        Dim scale As Double
        Dim landscapeScale As Double

        ' Factors divide the form size by the base design size of the class: scale and scaleV for
        ' portrait, landscapeScale and landscapeScaleV for the swapped base. For example, in the
        ' alta case a form 480 wide and 800 high gives scale 2 and scaleV 2, so PictureBox1
        ' becomes 740 high. Each Double product is converted to Integer on assignment.
        Select Case riso

            Case "bassa"

                scale = Me.Width / 240
                scaleV = Me.Height / 320

                landscapeScale = Me.Width / 320
                landscapeScaleV = Me.Height / 240

                ' Orientation comes from the primary screen bounds rather than the form size; a
                ' screen taller than wide counts as portrait, and a square one as landscape.
                If System.Windows.Forms.Screen.PrimaryScreen.Bounds.Height > System.Windows.Forms.Screen.PrimaryScreen.Bounds.Width Then


                    Panel4.Visible = False

                    PictureBox1.Height = 290 * scaleV
                    TextBox1.Height = 281 * scaleV
                    TextBox2.Height = 250 * scaleV

                    ' The pressed and released images of each button share one location, so the
                    ' swap on press does not move the button.
                    PictureBox7.Location = New Point(10 * scale, 90 * scaleV)
                    PictureBox8.Location = New Point(10 * scale, 90 * scaleV)
                    PictureBox9.Location = New Point(140 * scale, 90 * scaleV)
                    PictureBox10.Location = New Point(140 * scale, 90 * scaleV)
                    Label1.Location = New Point(4 * scale, 302 * scaleV)
                    Label2.Location = New Point(67 * scale, 61 * scaleV)

                Else

                    ' In landscape only Label6 is moved and Panel4 is shown; the portrait controls
                    ' keep their last sizes and positions.
                    Label6.Location = New Point(40 * landscapeScale, 110 * landscapeScaleV)
                    Panel4.Visible = True

                End If

            ' Same layout as bassa but against a 240 by 400 base, with heights and vertical
            ' offsets enlarged to match.
            Case "alta"
                scale = Me.Width / 240
                scaleV = Me.Height / 400

                landscapeScale = Me.Width / 400
                landscapeScaleV = Me.Height / 240

                If System.Windows.Forms.Screen.PrimaryScreen.Bounds.Height > System.Windows.Forms.Screen.PrimaryScreen.Bounds.Width Then


                    Panel4.Visible = False

                    PictureBox1.Height = 370 * scaleV
                    TextBox1.Height = 340 * scaleV
                    TextBox2.Height = 330 * scaleV

                    PictureBox7.Location = New Point(10 * scale, 100 * scaleV)
                    PictureBox8.Location = New Point(10 * scale, 100 * scaleV)
                    PictureBox9.Location = New Point(140 * scale, 100 * scaleV)
                    PictureBox10.Location = New Point(140 * scale, 100 * scaleV)
                    Label1.Location = New Point(4 * scale, 381 * scaleV)
                    Label2.Location = New Point(67 * scale, 71 * scaleV)

                Else


                    Label6.Location = New Point(80 * landscapeScale, 110 * landscapeScaleV)
                    Panel4.Visible = True

                End If

        End Select


    End Sub

    ''' <summary>
    ''' Pressing PictureBox3 shows PictureBox2 in its place; releasing restores it and ends the
    ''' application.
    ''' </summary>
    Private Sub PictureBox3_Mouseup(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox3.MouseUp
        PictureBox3.Visible = True
        PictureBox2.Visible = False
        Application.Exit()
    End Sub

    Private Sub PictureBox3_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox3.MouseDown
        PictureBox2.Visible = True
        PictureBox3.Visible = False
    End Sub


    ''' <summary>
    ''' Releasing PictureBox5 reopens Panel1, which a click on Panel1, Label3 or Label4 hides again.
    ''' </summary>
    Private Sub PictureBox5_Mouseup(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox5.MouseUp
        PictureBox5.Visible = True
        PictureBox4.Visible = False
        Panel1.Visible = True
    End Sub

    Private Sub PictureBox5_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox5.MouseDown

        PictureBox4.Visible = True
        PictureBox5.Visible = False
    End Sub

    ''' <summary>
    ''' Releasing PictureBox8 opens Panel3, which PictureBox17 closes.
    ''' </summary>
    Private Sub PictureBox8_Mouseup(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox8.MouseUp
        PictureBox8.Visible = True
        PictureBox7.Visible = False
        Panel3.Visible = True
    End Sub

    Private Sub PictureBox8_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox8.MouseDown
        PictureBox7.Visible = True
        PictureBox8.Visible = False

    End Sub
    ''' <summary>
    ''' Releasing PictureBox10 opens Panel2, which PictureBox12 closes.
    ''' </summary>
    Private Sub PictureBox10_Mouseup(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox10.MouseUp
        PictureBox10.Visible = True
        PictureBox9.Visible = False
        Panel2.Visible = True
    End Sub

    Private Sub PictureBox10_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox10.MouseDown
        PictureBox9.Visible = True
        PictureBox10.Visible = False
    End Sub

    Private Sub Panel1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Panel1.Click
        Panel1.Visible = False

    End Sub

    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click
        Panel1.Visible = False

    End Sub

    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click
        Panel1.Visible = False

    End Sub

    Private Sub PictureBox12_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox12.MouseDown

        PictureBox11.Visible = True
        PictureBox12.Visible = False

    End Sub

    Private Sub PictureBox12_Mouseup(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox12.MouseUp
        PictureBox12.Visible = True
        PictureBox11.Visible = False

        ' The order of these checks matters: the first two run only while TextBox1 is hidden, and
        ' the last hides a visible TextBox1 after them. So one release either closes Panel2 and
        ' resets ComboBox1, or only hides TextBox1, never both. Moving the last check first would
        ' make a single release do both.
        If TextBox1.Visible = False Then

            Panel2.Visible = False
        End If

        If TextBox1.Visible = False Then
            ComboBox1.SelectedItem = "Abete"
        End If


        If TextBox1.Visible = True Then
            TextBox1.Visible = False
        End If

    End Sub
    Private Sub PictureBox17_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox17.MouseDown

        PictureBox18.Visible = True
        PictureBox17.Visible = False

    End Sub

    ''' <summary>
    ''' Releasing PictureBox17 resets ComboBox2 to its load-time entry and closes Panel3.
    ''' </summary>
    Private Sub PictureBox17_Mouseup(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox17.MouseUp
        PictureBox17.Visible = True
        PictureBox18.Visible = False
        ComboBox2.SelectedItem = "Acidità gastrica"
        Panel3.Visible = False

    End Sub

End Class
