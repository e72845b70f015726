''' <summary>
''' Two xUnit tests exercise the WinForms program. The first starts the application object with a
''' one-shot Application.Idle hook that closes the first open form, then checks the form's type and
''' that Run returned. The second builds Form1 directly, checks the hospital tree, and selects a
''' department.
''' </summary>
Public Class Form1Tests

    <Fact>
    Public Sub StartShowsForm1AsMainFormAndClosingItEndsTheProgram()
        Dim shown As Form = Nothing
        ' The handler removes itself first, so it closes a form only once.
        Dim onIdle As EventHandler = Sub(sender, e)
                                         RemoveHandler Application.Idle, onIdle
                                         shown = Application.OpenForms(0)
                                         shown.Close()
                                     End Sub
        AddHandler Application.Idle, onIdle
        Dim app As New Global.WindowsApplication1.My.MyApplication()
        ' Run blocks until the main form closes, so reaching the asserts shows that closing it
        ' ends the program.
        app.Run(New String() {})
        Assert.IsType(Of Global.WindowsApplication1.Form1)(shown)
        Assert.True(shown.IsDisposed)
    End Sub

    <Fact>
    Public Sub Form1ShowsTheHospitalTreeAndSelectsADepartment()
        Using form As New Global.WindowsApplication1.Form1()
            form.Show()
            Dim tree As TreeView = form.TreeView1
            Assert.True(tree.FullRowSelect)
            Dim root As TreeNode = Assert.Single(tree.Nodes.Cast(Of TreeNode)())
            Assert.Equal("Rentalix Ferenc Kórház", root.Text)
            Assert.Equal({"Ady", "Csepel", "Gyál", "Rentalix"}, root.Nodes.Cast(Of TreeNode)().Select(Function(n) n.Text))
            Dim building As TreeNode = root.Nodes(0).Nodes(0)
            Assert.Equal("A épület", building.Text)
            Assert.Equal({"Betegfelvétel", "Onkológia", "Sebészet", "Ultrahang"}, building.Nodes.Cast(Of TreeNode)().Select(Function(n) n.Text))
            root.Expand()
            root.Nodes(0).Expand()
            building.Expand()
            ' Index 1 is "Onkológia", from the order asserted above.
            tree.SelectedNode = building.Nodes(1)
            Assert.True(building.IsExpanded)
            Assert.Same(building.Nodes(1), tree.SelectedNode)
        End Using
    End Sub
End Class
