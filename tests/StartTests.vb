Public Class StartTests

    <Fact>
    Public Sub StartFillsTheChoicesTheStartTimeAndTheDataFiles()
        Using d As New Driver()
            Assert.Equal("3秒", d.Form.ComboBox2.Text)
            Assert.Equal(11, d.Form.ComboBox2.Items.Count)
            Assert.Equal(6, d.Form.ComboBox3.Items.Count)
            ' Only the year is compared, so the check does not depend on the exact start moment.
            Assert.StartsWith(" 起動日時： " & Date.Now.Year, d.Form.ToolStripStatusLabel1.Text)
            Assert.True(Directory.Exists(Driver.DataFolder & "\seting\data\importing"))
            ' A newly made exclusion file holds a note that blank lines cause errors.
            Assert.Contains("[空白行はエラーになります]", File.ReadAllText(Driver.DataFolder & "\seting\data\deleteid.txt"))
        End Using
    End Sub

    <Fact>
    Public Sub ExclusionListWindowSavesWhatIsTyped()
        Using d As New Driver()
            d.Click(d.Form.ToolStripButton21)
            Dim window As jyogaishori1 = Application.OpenForms.OfType(Of jyogaishori1)().Single()
            Assert.Contains("[空白行はエラーになります]", window.TextBox1.Text)
            window.TextBox1.Text = "someone" & vbCrLf & "another"
            window.Button1.PerformClick()
            ' Saving writes the box's text as it stands and replaces the note.
            Assert.Equal("someone" & vbCrLf & "another", File.ReadAllText(Driver.DataFolder & "\seting\data\deleteid.txt"))
        End Using
    End Sub

End Class
