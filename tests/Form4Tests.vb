''' <summary>
''' Checks that a shown Form4 holds each listed control directly in its Controls collection and uses
''' menuStrip1 as its main menu strip.
''' </summary>
Public Class Form4Tests

    <Fact>
    Public Sub ShowsEveryDesignerControl()
        Using form As New Form4()
            form.Show()
            For Each name In {"listView1", "menuStrip1", "toolStrip1", "listView2", "toolStrip2", "splitter1",
                              "toolStrip3", "radioButton1", "toolStrip4", "pictureBox1", "listBox1", "groupBox1",
                              "domainUpDown1", "hScrollBar1", "domainUpDown2", "comboBox1", "richTextBox1"}
                ' ContainsKey looks only at the form's direct children, so a control nested inside
                ' groupBox1 or another container would fail here.
                Assert.True(form.Controls.ContainsKey(name), name & " is not on the form")
            Next
            ' Same compares references, so MainMenuStrip must be that exact control instance.
            Assert.Same(form.Controls("menuStrip1"), form.MainMenuStrip)
        End Using
    End Sub

End Class
