Imports System.Reflection

''' <summary>
''' Opens the program's forms as the program does and raises the events a user raises. Each test
''' starts at the overview; what it opened is closed afterwards, so My.Forms makes new pages.
''' </summary>
Public MustInherit Class Ui
    Implements IDisposable

    Friend ReadOnly Property Forms As Folgen_und_Reihen1.My.MyProject.MyForms
        Get
            Return Folgen_und_Reihen1.My.MyProject.Forms
        End Get
    End Property

    Protected Sub New()
        Forms.Folgen_und_Reihen0.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            f.Close()
        Next
    End Sub

    ''' <summary>Raises the control's event through its protected On... method.</summary>
    Protected Shared Sub Raise(c As Control, name As String, Optional e As EventArgs = Nothing)
        GetType(Control).GetMethod("On" & name, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {If(e, EventArgs.Empty)})
    End Sub

    Protected Shared Sub Mouse(c As Control, name As String, button As MouseButtons)
        Raise(c, name, New MouseEventArgs(button, 1, 0, 0, 0))
    End Sub

    ''' <summary>
    ''' Types the text and presses Enter. A timer closes the message box that the check shows and
    ''' returns its message (Mono's message box holds it in the field msgbox_text).
    ''' </summary>
    Protected Shared Function Enter(box As RichTextBox, text As String) As String
        box.Text = text
        Dim message As String = Nothing
        Dim closer As New Timer With {.Interval = 300}
        AddHandler closer.Tick, Sub()
                                    For Each f As Form In Application.OpenForms.Cast(Of Form)().Where(Function(o) o.Modal).ToList()
                                        message = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)
                                        f.Close()
                                    Next
                                End Sub
        closer.Start()
        Raise(box, "KeyPress", New KeyPressEventArgs(ControlChars.Cr))
        closer.Dispose()
        Return message
    End Function

    ''' <summary>Opens the practice page through its link on the overview.</summary>
    Protected Function Open(Of T As Form)(link As Label) As T
        Raise(link, "Click")
        Return Application.OpenForms.OfType(Of T)().Single(Function(f) f.Visible)
    End Function
End Class
