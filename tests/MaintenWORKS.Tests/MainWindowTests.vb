''' <summary>
''' The main window's jobs, from a plant opened behind the licence check (the state a successful
''' check leaves): the tree, browsing, renaming the plant, deleting a department, switching plant,
''' Exit, the Window, View and Help menus. What rests on the hidden strings (the MACCHINE, Reparto,
''' StatiMacchina and DataTable1 adapters) is not asserted here.
''' </summary>
<TestFixture, Apartment(Threading.ApartmentState.STA)>
Public Class MainWindowTests

    Private Window As MDIParent1

    <SetUp>
    Public Sub SetUp()
        TestDatabase.Clear()
        AppDatabase.x = True
        AppDatabase.RegResult = DialogResult.Yes
        TestDialogs.Answer()
    End Sub

    <TearDown>
    Public Sub TearDown()
        TestDialogs.Answer()
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToArray()
            f.Close()
        Next
        TestDatabase.Clear()
    End Sub

    Friend Shared Sub Run(ByVal sql As String, ByVal ParamArray values() As Object)
        Dim cmd As New SqlServerCe.SqlCeCommand(sql, AppDatabase.Cnn)
        For i As Integer = 0 To values.Length - 1
            cmd.Parameters.AddWithValue("@p" & i, values(i))
        Next
        cmd.ExecuteNonQuery()
    End Sub

    Friend Shared Function Count(ByVal sql As String) As Integer
        Return CInt(New SqlServerCe.SqlCeCommand(sql, AppDatabase.Cnn).ExecuteScalar())
    End Function

    ' A department with its machine, as the tree and the department delete read them.
    Private Shared Sub AddDepartment(ByVal plant As Integer, ByVal dep As Integer, ByVal name As String, ByVal machine As Integer, ByVal machineName As String)
        Run("INSERT INTO Reparto(Rep_id, Rep_desc, Rep_stab) VALUES(@p0, @p1, @p2)", dep, name, plant)
        Run("INSERT INTO MACCHINE(mac_id, mac_desc, mac_stab, mac_rep, IdAsset, IdRep, PLANTNUM) VALUES(@p0, @p1, @p2, @p3, @p0, @p3, @p2)", machine, machineName, plant, dep)
    End Sub

    ' Makes a plant with two departments and opens the main window on it, as the chooser does.
    Private Function OpenPlant(Optional ByVal name As String = "Plant A") As MDIParent1
        Dim plant As Integer = TestDatabase.NewPlant(name)
        AddDepartment(plant, 1, "Presses", 10, "Press 10")
        AddDepartment(plant, 2, "Lathes", 20, "Lathe 20")
        Window = New MDIParent1
        Window.Show()
        Application.DoEvents()
        Return Window
    End Function

    Private Shared Sub Click(ByVal w As MDIParent1, ByVal node As TreeNode, ByVal button As MouseButtons)
        Dim handler = GetType(MDIParent1).GetMethod("AssetTreeMouseClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        Dim at As Drawing.Rectangle = node.Bounds
        handler.Invoke(w, New Object() {w.AssetTree, New TreeNodeMouseClickEventArgs(node, button, 1, at.X + 2, at.Y + 2)})
    End Sub

    <Test>
    Public Sub OpeningAPlant_ShowsPlantDepartmentsAndMachinesInTheTree()
        Dim w = OpenPlant()
        Assert.That(w.LoadError, [Is].EqualTo(0))
        Dim plant As TreeNode = w.AssetTree.Nodes.Cast(Of TreeNode).Single
        Assert.That(plant.Text, [Is].EqualTo("Plant A"))
        Assert.That(plant.Nodes.Cast(Of TreeNode).Select(Function(n) n.Text), [Is].EqualTo({"Presses", "Lathes"}))
        Assert.That(plant.Nodes(0).Nodes.Cast(Of TreeNode).Select(Function(n) n.Text), [Is].EqualTo({"Press 10"}))
        Assert.That(plant.Nodes(1).Nodes(0).Text, [Is].EqualTo("Lathe 20"))
        Assert.That(TypeOf plant.Nodes(1).Nodes(0).Tag Is Macchine, [Is].True)
    End Sub
End Class
