' Runs one German exercise page on sequences and series. Each of the five task buttons works once:
' it shows its task text or picture, then either an answer box (tasks 1, 3, 5) or a solution label
' (tasks 2, 4). Answer boxes are checked when Enter is pressed. A checked answer reveals a label
' that opens the solution document for that task. Tasks 1, 2 and 4 all load their picture into the
' same Bild1, so the last task clicked decides which image shows. Bild1 and Bild3 can be dragged
' with the left button and hidden with a right click, and both use the same x/y drag offset.
Imports System.Runtime.InteropServices
Public Class Folgen_und_Reihen15

    Private p As Process
    Private Declare Function SetWindowPos Lib "user32.dll" (ByVal hWnd As IntPtr, ByVal hWndInsertAfter As IntPtr, ByVal X As Integer, ByVal Y As Integer, ByVal cx As Integer, ByVal cy As Integer, ByVal uFlags As UInteger) As Boolean
    Public Const SWP_NOSIZE = &H1
    Public Const SWP_NOMOVE = &H2
    Private a As Integer
    ''' <summary>
    ''' x and y hold the cursor's offset from the top-left corner of the picture being dragged. The
    ''' MouseDown of Bild1 or Bild3 sets them, and that picture's MouseMove then reads them.
    ''' </summary>
    Private x As Integer
    Private y As Integer
    ''' <summary>
    ''' Reused on every drag step to build the picture's new location.
    ''' </summary>
    Private newpoint As New Point


    Private Sub Folgen_und_Reihen15_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        a = 0

    End Sub


    ''' <summary>
    ''' The button is disabled so the task is set up only once. Then the text, the picture and the
    ''' answer box appear, and focus goes to the box so Enter can be pressed right away.
    ''' </summary>
    Private Sub Aufgabe1_Click(sender As Object, e As EventArgs) Handles Aufgabe1.Click

            Aufgabe1.Enabled = False

        Text1.Text = "a) 1 l Alkohol wird mit 4 l Wasser vermischt. In 1 l dieser " & vbLf &
"Mischung kommen wieder 4 l Wasser. Wie oft muss dieser " & vbLf &
"Mischvorgang durchgeführt werden, damit die Mischung " & vbLf &
"noch 0,00032 l Alkohol enthält?" & vbLf &
"" & vbLf &
"b) Das Dreieck ABC ist gleichseitig mit einer Seitenlänge " & vbLf &
"von 12 cm. Das Dreieck EFG entsteht, indem die " & vbLf &
"Mittelpunkte der Seiten des Dreiecks ABC miteinander " & vbLf &
"verbunden werden usw." & vbLf &
"b₁) Bestimmen Sie jeweils den Flächeninhalt der ersten " & vbLf &
"3 Dreiecke.     A₂ =               cm²" & vbLf &
"b₂) Bestimmen Sie die Summe der ersten " & vbLf &
"5 Flächeninhalte."
            Bild1.Visible = True
            Bild1.Image = My.Resources.Aufgabe118
            Bild1.BringToFront()
            Eintrag1.Visible = True
            Eintrag1.Focus()
            a = 0


    End Sub
    ''' <summary>
    ''' Task 2 has no answer box. Its solution label is shown at once, next to the picture.
    ''' </summary>
    Private Sub Aufgabe2_Click(sender As Object, e As EventArgs) Handles Aufgabe2.Click

        Aufgabe2.Enabled = False
        Bild1.Visible = True
        Bild1.Image = My.Resources.Aufgabe119
        Bild1.BringToFront()
        Loesung2.Visible = True
        Loesung2.Focus()
        a = 0
    End Sub

    ''' <summary>
    ''' Task 3 shows text only. Bild1 keeps whatever picture an earlier task put there.
    ''' </summary>
    Private Sub Aufgabe3_Click(sender As Object, e As EventArgs) Handles Aufgabe3.Click

        Text3.Text = "a) In einem Gefäß befinden sich 15 l 96%iger Alkohol. Um " & vbLf &
"den Alkohol zu verdünnen gibt man erst 3 l Wasser hinzu " & vbLf &
"und entnimmt dann 3 l Mischung." & vbLf &
"Wieviel prozentig ist die Mischung, wenn dies 6mal " & vbLf &
"wiederholt wird? Wie oft muss man den Vorgang " & vbLf &
"wiederholen, damit die Mischung 18,6%ig wird?        mal" & vbLf &
"" & vbLf &
"b) Ein Becher enthält 1 dm³ Wasser, in dem 50 g " & vbLf &
"Farbstoff gelöst sind. Nach dem Entleeren bleibt noch " & vbLf &
"1 cm³ dieser Lösung im Eimer. Wieviel g Farbstoff sind " & vbLf &
"noch vorhanden, wenn man zum Spülen fünfmal " & vbLf &
"Wasser nachfüllt und den Becher danach jedesmal bis auf " & vbLf &
"1 cm³ entleert?"

        Aufgabe3.Enabled = False

        Eintrag3.Visible = True

        Eintrag3.Focus()
        a = 0
    End Sub

    ''' <summary>
    ''' Like task 2: the picture plus a solution label, with no answer check.
    ''' </summary>
    Private Sub Aufgabe4_Click(sender As Object, e As EventArgs) Handles Aufgabe4.Click


        Aufgabe4.Enabled = False
        Bild1.Visible = True
        Bild1.Image = My.Resources.Aufgabe121
        Bild1.BringToFront()
        Loesung4.Visible = True
        Loesung4.Focus()
        a = 0


    End Sub

    ''' <summary>
    ''' Task 5 is text plus answer box, with no picture.
    ''' </summary>
    Private Sub Aufgabe5_Click(sender As Object, e As EventArgs) Handles Aufgabe5.Click


        Aufgabe5.Enabled = False

        Text5.Text = "a) Eine Uhr zeigt 6.00 Uhr an. Nach welcher Zeit liegen die " & vbLf &
"Zeiger genau übereinander? Welchen Winkel hat der " & vbLf &
"große Zeiger bis dahin überstrichen?" & vbLf &
"" & vbLf &
"b) Der Luftdruck sinkt um jeweils 1,2% alle 100 " & vbLf &
"Höhenmeter. Wie hoch ist er auf einem 2 000 m hohen " & vbLf &
"Berg, wenn der Normalluftdruck 1,01 bar beträgt? Wie " & vbLf &
"hoch liegt ein Ort, in dem ein Druck von 0,9466 bar " & vbLf &
"gemessen wird?     Der Ort liegt            m hoch."

        Eintrag5.Visible = True

        Eintrag5.Focus()
        a = 0


    End Sub

    ''' <summary>
    ''' The next form is made visible before this one closes, so the program always has a window on
    ''' screen.
    ''' </summary>
    Private Sub Label22_Click(sender As Object, e As EventArgs) Handles Label22.Click
        My.Forms.Folgen_und_Reihen16.Visible = True
        Me.Close()
    End Sub

    Private Sub Label4_Click(sender As Object, e As EventArgs) Handles Label4.Click
        My.Forms.Folgen_und_Reihen0.Visible = True
        Me.Close()
    End Sub
    Private Sub Eintrag1_Keypress(sender As Object, e As KeyPressEventArgs) Handles Eintrag1.KeyPress

        ' Enter gives ControlChars.Cr. Nothing is checked until Enter is pressed.
        If e.KeyChar = ControlChars.Cr Then
            ' This is an exact string match, so the decimal comma matters. For example, "62.35" or
            ' "62,35 " with a trailing space goes to the wrong-answer branch.
            If Eintrag1.Text = "62,35" Then
                MsgBox("Richtig")

                Eintrag1.ReadOnly = True
                Loesung1.Visible = True
                Loesung1.Focus()

            Else
                ' An empty box only shows a prompt. It stays editable and the solution label stays
                ' hidden, so the user can try again.
                If Eintrag1.Text = "" Then
                    MsgBox("Bitte eíne Eingabe machen!")

                Else
                    MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                    ' A wrong answer is replaced by the expected value and locked, the same as a
                    ' correct one. Either way, the solution label becomes available.
                    Eintrag1.Text = "62,35"

                    Eintrag1.ReadOnly = True
                    Loesung1.Visible = True
                    Loesung1.Focus()
                End If
            End If
            ' The picture is hidden after any non-empty result, right or corrected. On empty input
            ' it stays up so the task can still be read.
            If Eintrag1.Text <> "" Then
                Bild1.Visible = False
            End If

        End If
    End Sub


    ''' <summary>
    ''' Same flow as Eintrag1_Keypress, with "9" as the expected text.
    ''' </summary>
    Private Sub Eintrag3_Keypress(sender As Object, e As KeyPressEventArgs) Handles Eintrag3.KeyPress

        If e.KeyChar = ControlChars.Cr Then
            If Eintrag3.Text = "9" Then
                MsgBox("Richtig")

                Eintrag3.ReadOnly = True
                Loesung3.Visible = True
                Loesung3.Focus()

            Else
                If Eintrag3.Text = "" Then
                    MsgBox("Bitte eíne Eingabe machen!")

                Else
                    MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                    Eintrag3.Text = "9"

                    Eintrag3.ReadOnly = True
                    Loesung3.Visible = True
                    Loesung3.Focus()
                End If
            End If
            If Eintrag3.Text <> "" Then
                Bild1.Visible = False
            End If

        End If
    End Sub
    ''' <summary>
    ''' Same flow as Eintrag1_Keypress, with "537" as the expected text and no picture of its own.
    ''' It still hides Bild1 if an earlier task showed it.
    ''' </summary>
    Private Sub Eintrag5_Keypress(sender As Object, e As KeyPressEventArgs) Handles Eintrag5.KeyPress

        If e.KeyChar = ControlChars.Cr Then
            If Eintrag5.Text = "537" Then
                MsgBox("Richtig")

                Eintrag5.ReadOnly = True
                Loesung5.Visible = True
                Loesung5.Focus()

            Else
                If Eintrag5.Text = "" Then
                    MsgBox("Bitte eíne Eingabe machen!")

                Else
                    MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                    Eintrag5.Text = "537"

                    Eintrag5.ReadOnly = True
                    Loesung5.Visible = True
                    Loesung5.Focus()
                End If
            End If
            If Eintrag5.Text <> "" Then
                Bild1.Visible = False
            End If

        End If
    End Sub

    ''' <summary>
    ''' Process.Start hands the address to the system, which opens the solution document for task 1.
    ''' Each Loesung label opens its own task's document.
    ''' </summary>
    Private Sub Loesung1_Click(sender As Object, e As EventArgs) Handles Loesung1.Click
        System.Diagnostics.Process.Start("https://www.uebungsblatt.example/Folgen_und_Reihen/Folgen_und_Reihen_Aufgabe118.pdf")
    End Sub

    Private Sub Loesung2_Click(sender As Object, e As EventArgs) Handles Loesung2.Click
        System.Diagnostics.Process.Start("https://www.uebungsblatt.example/Folgen_und_Reihen/Folgen_und_Reihen_Aufgabe119.pdf")
    End Sub

    Private Sub Loesung3_Click(sender As Object, e As EventArgs) Handles Loesung3.Click
        System.Diagnostics.Process.Start("https://www.uebungsblatt.example/Folgen_und_Reihen/Folgen_und_Reihen_Aufgabe120.pdf")
    End Sub

    Private Sub Loesung4_Click(sender As Object, e As EventArgs) Handles Loesung4.Click
        System.Diagnostics.Process.Start("https://www.uebungsblatt.example/Folgen_und_Reihen/Folgen_und_Reihen_Aufgabe121.pdf")
    End Sub

    Private Sub Loesung5_Click(sender As Object, e As EventArgs) Handles Loesung5.Click
        System.Diagnostics.Process.Start("https://www.uebungsblatt.example/Folgen_und_Reihen/Folgen_und_Reihen_Aufgabe122.pdf")
    End Sub
    ''' <summary>
    ''' A right click hides the picture. A left click instead begins a drag through MouseDown and
    ''' MouseMove.
    ''' </summary>
    Private Sub Bild1_MouseClick(sender As Object, e As MouseEventArgs) Handles Bild1.MouseClick
        If e.Button = Windows.Forms.MouseButtons.Right Then
            Bild1.Visible = False
        End If
    End Sub


    Private Sub Bild1_MouseDown(sender As Object, e As MouseEventArgs) Handles Bild1.MouseDown
        ' MousePosition is in screen coordinates, while Location is relative to the parent. The
        ' difference between them absorbs that constant gap. Example: a cursor at (500, 300) over
        ' a picture at (120, 80) stores x=380, y=220.
        x = MousePosition.X - Bild1.Location.X
        y = MousePosition.Y - Bild1.Location.Y

        Bild1.BringToFront()

    End Sub

    Private Sub Bild1_MouseMove(sender As Object, e As MouseEventArgs) Handles Bild1.MouseMove

        ' Only a held left button drags. Plain hovering also raises MouseMove and must not move
        ' the picture.
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' Continuing the example: a cursor at (510, 305) gives the location (130, 85). The
            ' picture moves exactly as far as the cursor, so the grab point stays under it. This
            ' holds only while the form itself does not move during the drag.
            newpoint = MousePosition
            newpoint.X -= x
            newpoint.Y -= y
            Bild1.Location = newpoint
            ' Lets pending paint messages run, so the picture redraws while it is being dragged.
            Application.DoEvents()
        End If
    End Sub

    Private Sub Bild3_MouseClick(sender As Object, e As MouseEventArgs) Handles Bild3.MouseClick
        If e.Button = Windows.Forms.MouseButtons.Right Then
            Bild3.Visible = False
        End If

    End Sub


    ''' <summary>
    ''' This overwrites the x/y offset shared with Bild1. That works because only one picture can be
    ''' dragged at a time, and each drag starts with its own MouseDown.
    ''' </summary>
    Private Sub Bild3_MouseDown(sender As Object, e As MouseEventArgs) Handles Bild3.MouseDown
        x = MousePosition.X - Bild3.Location.X
        y = MousePosition.Y - Bild3.Location.Y

        Bild3.BringToFront()
    End Sub

    Private Sub Bild3_MouseMove(sender As Object, e As MouseEventArgs) Handles Bild3.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            newpoint = MousePosition
            newpoint.X -= x
            newpoint.Y -= y
            Bild3.Location = newpoint
            Application.DoEvents()
        End If
    End Sub

End Class
