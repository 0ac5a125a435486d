Imports Timepiece

Public Class HelpFormTests

    ''' <summary>
    ''' Nodes.Find searches every level by node Name, and the (0) expects a match: an absent topic
    ''' throws IndexOutOfRangeException.
    ''' </summary>
    Private Shared Function Node(help As helpForm, name As String) As TreeNode
        Return help.helpTreeView.Nodes.Find(name, True)(0)
    End Function

    ''' <summary>
    ''' A page counts as shown when the selected node carries the topic's name and the text box's
    ''' text begins with that same name.
    ''' </summary>
    Private Shared Sub Assert_Page(help As helpForm, topic As String)
        Assert.Equal(topic, help.helpTreeView.SelectedNode.Name)
        Assert.StartsWith(topic, help.helpRichTextBox.Text)
    End Sub

    <Fact>
    Public Sub Help_opens_on_the_Stopwatch_page_and_a_topic_click_shows_its_page()
        Using help As New helpForm
            help.Show()
            Assert.StartsWith("Stopwatch", help.helpRichTextBox.Text)
            ' Setting SelectedNode raises the tree's selection events, so this stands in the test
            ' for a click on the topic.
            help.helpTreeView.SelectedNode = Node(help, "Licence")
            Assert_Page(help, "Licence")
        End Using
    End Sub

    <Fact>
    Public Sub Back_and_Forward_move_through_the_visited_topics_and_stop_at_either_end()
        Using help As New helpForm
            help.Show()
            help.helpTreeView.SelectedNode = Node(help, "Alarm Clock")
            help.helpTreeView.SelectedNode = Node(help, "Licence")
            Click(help.backToolStripButton)
            Assert_Page(help, "Alarm Clock")
            Click(help.backToolStripButton)
            Assert_Page(help, "Stopwatch")
            ' Back at the first visited topic leaves the page where it is instead of failing.
            Click(help.backToolStripButton)
            Assert_Page(help, "Stopwatch")
            Click(help.forwardToolStripButton)
            ' From Stopwatch, two Forwards pass Alarm Clock and reach Licence; the third leaves
            ' Licence shown.
            Click(help.forwardToolStripButton)
            Assert_Page(help, "Licence")
            Click(help.forwardToolStripButton)
            Assert_Page(help, "Licence")
        End Using
    End Sub

    <Fact>
    Public Sub A_click_after_Back_drops_the_forward_topics()
        Using help As New helpForm
            help.Show()
            help.helpTreeView.SelectedNode = Node(help, "Alarm Clock")
            help.helpTreeView.SelectedNode = Node(help, "Licence")
            Click(help.backToolStripButton)
            ' Choosing a topic after Back drops Licence, the forward entry, so the history becomes
            ' Stopwatch, Alarm Clock, Online Help.
            help.helpTreeView.SelectedNode = Node(help, "Online Help")
            Click(help.backToolStripButton)
            Assert_Page(help, "Alarm Clock")
            Click(help.forwardToolStripButton)
            Assert_Page(help, "Online Help")
            ' Forward past Online Help stays put, which shows Licence is no longer in the history.
            Click(help.forwardToolStripButton)
            Assert_Page(help, "Online Help")
        End Using
    End Sub

End Class
