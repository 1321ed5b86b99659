''' <summary>
''' Shows Form1, checks its caption and its 489 top-level controls by name and exact type, then
''' checks that closing disposes it; AssertControls does the per-name lookups.
''' </summary>
Public Class Form1Test

    '
    'Form1 opens with every control its designer code names, then closes
    '
    <Xunit.Fact()> _
    Public Sub Form1OpensWithAllItsControls()
        Dim form As New WindowsApplication1.Form1()
        form.Show()
        System.Windows.Forms.Application.DoEvents()
        Xunit.Assert.Equal("Form1", form.Text)
        ' 4 + 259 + 226 = 489, so the named lookups cover every control.
        Xunit.Assert.Equal(489, form.Controls.Count)
        '
        'InitializeComponent builds Button1-4, CheckBox1-43 and CheckedListBox1-22; Parts 2 to 5 the rest
        '
        AssertControls(form, "Button", 4, GetType(System.Windows.Forms.Button))
        AssertControls(form, "CheckBox", 259, GetType(System.Windows.Forms.CheckBox))
        AssertControls(form, "CheckedListBox", 226, GetType(System.Windows.Forms.CheckedListBox))
        form.Close()
        Xunit.Assert.True(form.IsDisposed)
    End Sub

    Private Shared Sub AssertControls(ByVal form As System.Windows.Forms.Form, ByVal prefix As String, ByVal count As Integer, ByVal type As System.Type)
        For i As Integer = 1 To count
            ' A missing name yields Nothing, which NotNull reports.
            Dim control As System.Windows.Forms.Control = form.Controls(prefix & i)
            Xunit.Assert.NotNull(control)
            ' IsType demands the exact type, so a subclass fails.
            Xunit.Assert.IsType(type, control)
        Next
    End Sub

End Class
