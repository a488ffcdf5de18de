''' <summary>
''' Checks what Load does with the data root: a folder under Datafiles appears as a make, and the
''' company stored in LastTest fills the company box at start.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub LoadListsMakesAndOpensLastTest()
        NewDataRoot()
        Directory.CreateDirectory(Path.Combine(Root, "Datafiles", "Alpine"))
        Dim lastTest = Path.Combine(Root, "UnnammedTests", "LastTest.SelviliaDatafile")
        IO.File.WriteAllText(lastTest, IO.File.ReadAllText(lastTest).Replace("#COMPANY;Your Company;", "#COMPANY;Hub Works;"))

        Dim form = StartMain()
        Try
            Assert.True(form.ComboBoxMake.Items.Contains("Alpine"))
            Assert.Equal("Hub Works", form.TextBoxCompany.Text)
        Finally
            form.Close()
        End Try
    End Sub
End Class
