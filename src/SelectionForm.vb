''' <summary>
''' Lets the user pick a data channel from a tree for one display slot of Main, chosen by the Source
''' property, which the caller must set before the form loads. On load the form places itself near
''' the cursor, titles itself after the slot, and copies user-entered math and analog channel names
''' from Main onto fixed tree nodes. Confirming copies the selected node's text and tag into that
''' slot's shared name and unit variables, saves a setting and closes. Cancelling just closes.
''' </summary>
Public Class SelectionForm
    ''' <summary>
    ''' Index of the top-level tree node whose first six children are the math channels, so the tree
    ''' must keep this node order.
    ''' </summary>
    Const Math As Integer = 6
    ''' <summary>
    ''' Index of the top-level analog node, whose first four children are renamed on load.
    ''' </summary>
    Const Analog As Integer = 7
    Dim XPos As Integer
    Dim YPos As Integer

    Public Property Source As String
    Private Sub Valinta_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'Place the form near the cursor, within screen limits
        If Cursor.Position.X > 1400 Then
            XPos = 1400
        Else
            XPos = Cursor.Position.X
        End If
        If Cursor.Position.Y > 330 Then
            YPos = 330
        Else
            YPos = Cursor.Position.Y
        End If
        Location = New Point(XPos, YPos)

        ' Chart slots repeat every three indices: 0, 3 and 6 all title the first value, 1, 4 and 7
        ' the second, and 2, 5 and 8 the third. An unmatched Source shows its raw string in a
        ' message box and leaves the default title.
        Select Case Source
            Case "LabelBigUpper"
                Me.Text = "Large Upper custom value"
            Case "LabelBigLower"
                Me.Text = "Large Lower custom value"
            Case "LabelTopLeft"
                Me.Text = "Small Upper Left custom value"
            Case "LabelLowerLeft"
                Me.Text = "Small Lower Left custom value"
            Case "LabelTopRight"
                Me.Text = "Small Upper Right custom value"
            Case "LabelLowerRight"
                Me.Text = "Small Lower Right custom value"
            Case "Chart(0)"
                Me.Text = "Lower Graph First value"
            Case "Chart(3)"
                Me.Text = "Lower Graph First value"
            Case "Chart(6)"
                Me.Text = "Lower Graph First value"
            Case "Chart(1)"
                Me.Text = "Lower Graph Second value"
            Case "Chart(4)"
                Me.Text = "Lower Graph Second value"
            Case "Chart(7)"
                Me.Text = "Lower Graph Second value"
            Case "Chart(2)"
                Me.Text = "Lower Graph Third value"
            Case "Chart(5)"
                Me.Text = "Lower Graph Third value"
            Case "Chart(8)"
                Me.Text = "Lower Graph Third value"
            Case Else
                MsgBox(Source)
        End Select

        'Load Math Channel names from Main
        If Main.Math1NameTextBox.Text = "" Then
            TreeView1.Nodes(Math).Nodes(0).Text = "Math 1"
        Else
            TreeView1.Nodes(Math).Nodes(0).Text = Main.Math1NameTextBox.Text
        End If
        If Main.Math2NameTextBox.Text = "" Then
            TreeView1.Nodes(Math).Nodes(1).Text = "Math 2"
        Else
            TreeView1.Nodes(Math).Nodes(1).Text = Main.Math2NameTextBox.Text
        End If
        If Main.Math3NameTextBox.Text = "" Then
            TreeView1.Nodes(Math).Nodes(2).Text = "Math 3"
        Else
            TreeView1.Nodes(Math).Nodes(2).Text = Main.Math3NameTextBox.Text
        End If
        If Main.Math4NameTextBox.Text = "" Then
            TreeView1.Nodes(Math).Nodes(3).Text = "Math 4"
        Else
            TreeView1.Nodes(Math).Nodes(3).Text = Main.Math4NameTextBox.Text
        End If
        If Main.Math5NameTextBox.Text = "" Then
            TreeView1.Nodes(Math).Nodes(4).Text = "Math 5"
        Else
            TreeView1.Nodes(Math).Nodes(4).Text = Main.Math5NameTextBox.Text
        End If
        If Main.Math6NameTextBox.Text = "" Then
            TreeView1.Nodes(Math).Nodes(5).Text = "Math 6"
        Else
            TreeView1.Nodes(Math).Nodes(5).Text = Main.Math6NameTextBox.Text
        End If

        'Load Analog Channel names from Main
        If Main.TextBoxAnalogName1.Text = "" Then
            TreeView1.Nodes(Analog).Nodes(0).Text = "Analog 1"
        Else
            TreeView1.Nodes(Analog).Nodes(0).Text = Main.TextBoxAnalogName1.Text
        End If
        If Main.TextBoxAnalogName2.Text = "" Then
            TreeView1.Nodes(Analog).Nodes(1).Text = "Analog 2"
        Else
            TreeView1.Nodes(Analog).Nodes(1).Text = Main.TextBoxAnalogName2.Text
        End If
        If Main.TextBoxAnalogName3.Text = "" Then
            TreeView1.Nodes(Analog).Nodes(2).Text = "Analog 3"
        Else
            TreeView1.Nodes(Analog).Nodes(2).Text = Main.TextBoxAnalogName3.Text
        End If
        If Main.TextBoxAnalogName4.Text = "" Then
            TreeView1.Nodes(Analog).Nodes(3).Text = "Analog 4"
        Else
            TreeView1.Nodes(Analog).Nodes(3).Text = Main.TextBoxAnalogName4.Text
        End If
    End Sub


    ''' <summary>
    ''' Closes without touching any shared value or setting.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Close()
    End Sub

    ''' <summary>
    ''' Requires a selected node. With none, SelectedNode is Nothing and reading its Text throws.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        'String Values
        Select Case Source
            Case "LabelBigUpper"
                ' Text becomes the displayed channel name and Tag, an Object, becomes the unit, so
                ' a node carries a unit only if one was stored in its Tag.
                BigUpper = TreeView1.SelectedNode.Text
                BigUpperUnit = TreeView1.SelectedNode.Tag

            Case "LabelBigLower"
                BigLower = TreeView1.SelectedNode.Text
                BigLowerUnit = TreeView1.SelectedNode.Tag

            Case "LabelTopLeft"
                UpperLeft = TreeView1.SelectedNode.Text
                UpperLeftUnit = TreeView1.SelectedNode.Tag

            Case "LabelLowerLeft"
                LowerLeft = TreeView1.SelectedNode.Text
                LowerLeftUnit = TreeView1.SelectedNode.Tag

            Case "LabelTopRight"
                UpperRight = TreeView1.SelectedNode.Text
                UpperRightUnit = TreeView1.SelectedNode.Tag

            Case "LabelLowerRight"
                LowerRight = TreeView1.SelectedNode.Text
                LowerRightUnit = TreeView1.SelectedNode.Tag

            ' All three chart indices in each group write the same variables, matching the titles
            ' chosen on load.
            Case "Chart(0)"
                FirstGraph = TreeView1.SelectedNode.Text
                FirstGraphUnit = TreeView1.SelectedNode.Tag

            Case "Chart(3)"
                FirstGraph = TreeView1.SelectedNode.Text
                FirstGraphUnit = TreeView1.SelectedNode.Tag

            Case "Chart(6)"
                FirstGraph = TreeView1.SelectedNode.Text
                FirstGraphUnit = TreeView1.SelectedNode.Tag

            Case "Chart(1)"
                SecondGraph = TreeView1.SelectedNode.Text
                SecondGraphUnit = TreeView1.SelectedNode.Tag

            Case "Chart(4)"
                SecondGraph = TreeView1.SelectedNode.Text
                SecondGraphUnit = TreeView1.SelectedNode.Tag

            Case "Chart(7)"
                SecondGraph = TreeView1.SelectedNode.Text
                SecondGraphUnit = TreeView1.SelectedNode.Tag

            Case "Chart(2)"
                ThirdGraph = TreeView1.SelectedNode.Text
                ThirdGraphUnit = TreeView1.SelectedNode.Tag

            Case "Chart(5)"
                ThirdGraph = TreeView1.SelectedNode.Text
                ThirdGraphUnit = TreeView1.SelectedNode.Tag

            Case "Chart(8)"
                ThirdGraph = TreeView1.SelectedNode.Text
                ThirdGraphUnit = TreeView1.SelectedNode.Tag
        End Select

        ' Runs for every Source, including unmatched ones that assign nothing, so it always stores
        ' whatever FirstGraph currently holds; Save then persists it to user settings.
        My.Settings.Graph2Info = FirstGraph
        My.Settings.Save()
        Close()
    End Sub


End Class
