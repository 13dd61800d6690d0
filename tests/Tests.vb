''' <summary>
''' xUnit tests that check the main form's tab page and panel contents, and that the TextNumber key
''' filter rejects letters while letting digits, periods and backspace through.
''' </summary>
Public Class Tests
    <Fact>
    Public Sub MainFormShowsTabPage3()
        Using form As New FenbeVo.MainForm()
            Assert.Same(form.TabControl1, form.TabPage3.Parent)
            Dim shown = form.FlowLayoutPanel1.Controls
            Assert.Equal(48, shown.OfType(Of Label).Count())
            Assert.Equal(30, shown.OfType(Of FenbeVo.TextNumber).Count())
            Assert.Equal("Label78", form.Label78.Text)
        End Using
    End Sub

    <Fact>
    Public Sub TextNumberTakesOnlyNumbers()
        ' OnKeyPress is protected on Control, so it is reached by reflection; invoking it raises
        ' KeyPress, which runs the TextNumber filter the same way typing would.
        Dim press = GetType(Control).GetMethod("OnKeyPress", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        Using field As New FenbeVo.TextNumber()
            For Each key In "1." & vbBack & "a"
                Dim e As New KeyPressEventArgs(key)
                press.Invoke(field, {e})
                Assert.Equal(key = "a"c, e.Handled)
            Next
        End Using
    End Sub
End Class
