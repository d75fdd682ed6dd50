Imports System.Drawing.Drawing2D
Public Class Folgen_und_Reihen23
    Private p As Process
    Private Declare Function SetWindowPos Lib "user32.dll" (ByVal hWnd As IntPtr, ByVal hWndInsertAfter As IntPtr, ByVal X As Integer, ByVal Y As Integer, ByVal cx As Integer, ByVal cy As Integer, ByVal uFlags As UInt32) As Boolean

    Public Const SWP_NOSIZE As Integer = &H1
    Public Const SWP_NOMOVE As Integer = &H2

    Dim a As Integer
    Dim x, y As Integer
    Dim newpoint As New Point

    Private Sub Folgen_und_Reihen23_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        a = 0
    End Sub

    Private Sub Aufgabe1_Click(sender As Object, e As EventArgs) Handles Aufgabe1.Click
        ' Disabling the button keeps the task text from being shown again on later clicks.
        Aufgabe1.Enabled = False
        Text1.Text = "a) Wie lange wurde eine Maschine im Wert von " & vbLf & _
            "120 000 € mit einem Restwert von 21 158 € " & vbLf & _
            "abgeschrieben, wenn sie eine bestimmte Zeit mit 20% " & vbLf & _
            "und dann doppelt so lange mit 10% degressiv " & vbLf & _
            "abgeschrieben wurde?" & vbLf & _
            vbLf & _
            "b) Eine Anlage im Wert von 650 000 € soll mit 20% " & vbLf & _
            "degressiv abgeschrieben werden. Zu Beginn des " & vbLf & _
            "6. Jahres nach ihrer Anschaffung erfolgt eine " & vbLf & _
            "Sonderabschreibung von 20%. Berechnen Sie den " & vbLf & _
            "Buchwert nach 8 Jahren. Mit welchem Prozentsatz hätte " & vbLf & _
            "sie von Anfang an abgeschrieben werden müssen, um " & vbLf & _
            "nach 8 Jahren den gleichen Buchwert ohne " & vbLf & _
            "Sonderabschreibung zu erzielen?     Mit             %"

        ' The input box appears only after the task text is shown, so the answer for part b is
        ' entered beside the text's closing "Mit %" line.
        Eintrag1.Visible = True
        Eintrag1.Focus()
        a = 0
    End Sub

    Private Sub Aufgabe2_Click(sender As Object, e As EventArgs) Handles Aufgabe2.Click
        Aufgabe2.Enabled = False
        Loesung2.Visible = True
        Loesung2.Focus()
        a = 0
    End Sub

    Private Sub Eintrag1_Keypress(sender As Object, e As KeyPressEventArgs) Handles Eintrag1.KeyPress

        ' The answer is checked only when Enter is pressed. It must match "22,2" exactly, with a
        ' decimal comma, so "22.2" or added spaces count as wrong.
        If e.KeyChar = ControlChars.Cr Then
            If Eintrag1.Text = "22,2" Then
                MsgBox("Richtig")
                Eintrag1.ReadOnly = True
                Loesung1.Visible = True
                Loesung1.Focus()
            ElseIf Eintrag1.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                ' A wrong answer is overwritten with the correct value and locked, just like a
                ' correct one, so the solution link appears either way.
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag1.Text = "22,2"
                Eintrag1.ReadOnly = True
                Loesung1.Visible = True
                Loesung1.Focus()
            End If

            ' Only the correct and wrong branches reach here with text, so Bild1 stays visible
            ' after an empty entry.
            If Eintrag1.Text <> "" Then
                Bild1.Visible = False
            End If
        End If
    End Sub

    Private Sub Label4_Click(sender As Object, e As EventArgs) Handles Label4.Click
        ' Shows the other form again before closing this one, so the window switches rather than
        ' the program just ending.
        Folgen_und_Reihen0.Visible = True
        Me.Close()
    End Sub

    Private Sub Loesung1_Click(sender As Object, e As EventArgs) Handles Loesung1.Click
        ' Opens the solution PDF for part a in the system's default handler for web links.
        Process.Start("https://www.math-exercises.example/Folgen_und_Reihen/Folgen_und_Reihen_Aufgabe170.pdf")
    End Sub

    Private Sub Loesung2_Click(sender As Object, e As EventArgs) Handles Loesung2.Click
        Process.Start("https://www.math-exercises.example/Folgen_und_Reihen/Folgen_und_Reihen_Aufgabe171.pdf")
    End Sub

    Private Sub Bild1_MouseClick(sender As Object, e As MouseEventArgs) Handles Bild1.MouseClick
        ' Right-clicking the picture hides it. Left-dragging is handled by the mouse-down and
        ' mouse-move handlers below.
        If e.Button = Windows.Forms.MouseButtons.Right Then
            Bild1.Visible = False
        End If
    End Sub

    Private Sub Bild1_MouseDown(sender As Object, e As MouseEventArgs) Handles Bild1.MouseDown
        ' Both handlers use screen coordinates, so the offset cancels and the picture follows the
        ' cursor. Pressing at (500,300) with Bild1 at (100,50) gives x=400, y=250. Moving to
        ' (510,305) then puts Bild1 at (110,55).
        x = Windows.Forms.Control.MousePosition.X - Bild1.Location.X
        y = Windows.Forms.Control.MousePosition.Y - Bild1.Location.Y
        Bild1.BringToFront()
    End Sub

    Private Sub Bild1_MouseMove(sender As Object, e As MouseEventArgs) Handles Bild1.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            newpoint = Windows.Forms.Control.MousePosition
            newpoint.X -= x
            newpoint.Y -= y
            Bild1.Location = newpoint
            ' Processes pending messages so the form repaints while the picture is being dragged.
            Application.DoEvents()
        End If
    End Sub
End Class
