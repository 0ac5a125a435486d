Imports System.IO

Public Class helpForm

    ''' <summary>
    ''' Navigation history of node names, indexed 0 to 1000. Slot 0 holds "Stopwatch" from Load, and
    ''' each tree click writes the next slot.
    ''' </summary>
    Dim sequence(1000) As String
    ''' <summary>
    ''' Last slot that Forward may reach. A new click sets it to the new index, so any forward
    ''' entries are dropped. After clicking Alarm Clock and then Licence, index and max are both 2.
    ''' Back makes the index 1. Clicking Online Help then makes index and max 2 again and overwrites
    ''' Licence.
    ''' </summary>
    Dim sequenceMax As Integer = 0
    Dim sequenceIndex As Integer = 0

    'This boolean prevents the Backward and Foward navigation buttons
    'not to be added to the sequence array.
    Dim IsNavigationButtonClicked As Boolean = False

    ''' <summary>
    ''' Loads the Stopwatch.rtf file upon start up.
    ''' </summary>
    Private Sub helpForm_Load() Handles Me.Load
        ' "How to use:" and "Stopwatch" both map to Stopwatch.rtf, so the first page matches the
        ' initially selected node.
        Dim helpFile As String = Path.Combine(Application.StartupPath, "Help Files", "Stopwatch.rtf")
        Me.IsNavigationButtonClicked = True
        Me.helpTreeView.SelectedNode = Me.helpTreeView.Nodes(0)
        Me.helpRichTextBox.LoadFile(helpFile)

        'To keep track of the navigation of the help file.
        'This array will keep the name of the nodes.
        Me.sequence(Me.sequenceIndex) = "Stopwatch"
    End Sub

    ''' <summary>
    ''' This method select the help file associated with a node and loads it
    ''' into the RTF text box.
    ''' </summary>
    Private Sub helpTreeView_AfterSelect() Handles helpTreeView.AfterSelect
        Dim helpFile As String = Path.Combine(Application.StartupPath, "Help Files")
        Dim selectedNode As String

        'When the form is loaded, this function loads the Stopwatch.rtf file.
        'So this prevents the sequence array to be added to by Stopwatch
        'and one or if any of the other nodes were clicked.

        'Also, this boolean prevents the Backward and Foward navigation buttons
        'not to be added to the sequence array.
        If Me.IsNavigationButtonClicked = True Then
            ' The flag is cleared here, so it skips recording for exactly one selection.
            Me.IsNavigationButtonClicked = False
        Else
            'increases the array count.
            Me.sequenceIndex += 1
            'if a node was clicked then this variable is
            Me.sequenceMax = Me.sequenceIndex

            'keep track of the selected nodes to facilitate the navigation
            'buttons' actions.
            Me.sequence(Me.sequenceIndex) = Me.helpTreeView.SelectedNode.Name
        End If

        ' Name is matched, not Text. Every node Name needs a case here and in Print_Help_Topic.
        selectedNode = Me.helpTreeView.SelectedNode.Name

        ' No Case Else. An unlisted name leaves helpFile as the folder path.
        Select Case selectedNode
            Case "How to use:", "Stopwatch"
                helpFile = Path.Combine(helpFile, "Stopwatch.rtf")

            Case "Countdown Timer"
                helpFile = Path.Combine(helpFile, "Countdown Timer.rtf")

            Case "Alarm Clock"
                helpFile = Path.Combine(helpFile, "Alarm Clock.rtf")

            Case "Online Help"
                helpFile = Path.Combine(helpFile, "Online Help.rtf")

            Case "Source Code"
                helpFile = Path.Combine(helpFile, "Source Code.rtf")

            Case "Licence"
                helpFile = Path.Combine(helpFile, "Licence.rtf")

            Case "Latest Version"
                helpFile = Path.Combine(helpFile, "Latest Version.rtf")
        End Select

        Me.helpRichTextBox.LoadFile(helpFile)
    End Sub

    ''' <summary>
    ''' Handles the clicking of the forward and backward buttons.
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub NavigateSequence(ByVal sender As Object, _
                                 ByVal e As EventArgs) _
                          Handles backToolStripButton.Click, forwardToolStripButton.Click

        ' Any sender other than the back button moves forward.
        If sender Is Me.backToolStripButton Then
            'Since the Stopwatch.rtf is loaded when the form initializes
            'Thus the Me.sequence(0) will contains the string "Stopwatch"
            'and the back button will be clicked it will try to navigate
            'outside the array.
            'sub 1 from the count and test if the the value is is lower than zero
            If (Me.sequenceIndex - 1) < 0 Then
                Exit Sub
            End If

            Me.sequenceIndex -= 1
        Else
            ' Forward stops at sequenceMax, the most recently clicked topic.
            If (Me.sequenceIndex + 1) > Me.sequenceMax Then
                Exit Sub
            End If

            Me.sequenceIndex += 1
        End If

        'allows the help file to be loaded into the rtf form
        'but will not add to the sequence array.
        Me.IsNavigationButtonClicked = True

        'traverse the tree view
        For Each node As TreeNode In Me.helpTreeView.Nodes

            'when the node traversed equals to the corresponding name in the sequence array
            'highlights the node directed to by the navigation buttons.
            If Me.sequence(Me.sequenceIndex) = node.Name Then
                ' Setting SelectedNode raises AfterSelect, which loads the file. The flag set
                ' above keeps that selection out of the history. A node that is already selected
                ' raises no AfterSelect, so the flag is cleared here too.
                Me.helpTreeView.SelectedNode = node
                Me.IsNavigationButtonClicked = False
                Exit Sub
            End If

            'stub to traverse the child nodes if any
            For Each subNode As TreeNode In node.Nodes

                'when the node traversed equals to the corresponding name in the sequence array
                'highlights the node directed to by the navigation buttons.
                If Me.sequence(Me.sequenceIndex) = subNode.Name Then
                    ' Only top-level nodes and their direct children are searched. A node nested
                    ' deeper is never reselected.
                    Me.helpTreeView.SelectedNode = subNode
                    Me.IsNavigationButtonClicked = False
                    Exit Sub
                End If
            Next
        Next

    End Sub

    ''' <summary>
    ''' This method prints the specific Rtf file selected.
    ''' </summary>
    Private Sub Print_Help_Topic() Handles printToolStripButton.Click
        Dim selectedNode As String = Me.helpTreeView.SelectedNode.Name
        Select Case selectedNode
            Case "How to use:", "Stopwatch"
                PrintFile("Stopwatch.rtf")
            Case "Countdown Timer"
                PrintFile("Countdown Timer.rtf")
            Case "Alarm Clock"
                PrintFile("Alarm Clock.rtf")
            Case "Online Help"
                PrintFile("Online Help.rtf")
            Case "Source Code"
                PrintFile("Source Code.rtf")
            Case "Licence"
                PrintFile("Licence.rtf")
            Case "Latest Version"
                PrintFile("Latest Version.rtf")
        End Select

    End Sub

    ''' <summary>
    ''' Function that prints a file.
    ''' </summary>
    ''' <param name="fileName"></param>
    Sub PrintFile(ByVal fileName As String)
        ' Create a new Process object.
        Dim p As System.Diagnostics.Process = New System.Diagnostics.Process()

        'Identifies the directory and file name to be printed.
        Dim dir As String = Path.Combine(Application.StartupPath, "Help Files")
        ' The file is printed through the shell "Print" verb registered for the file type, not by
        ' this form.
        dir = Path.Combine(dir, fileName)

        'Identifies the name of the help file to print.
        ' Set the start information.
        With p
            ' Do not create a MS-DOS window to feed the process.
            .StartInfo.CreateNoWindow = True
            ' Specifies the name of the application to execute the file.
            .StartInfo.FileName = dir
            ' Specifies the printing option.
            .StartInfo.Verb = "Print"
            ' Start the process.
            .Start()
            .Dispose()
        End With
    End Sub

    ''' <summary>
    ''' This function handles the links within the help file to link to
    ''' the appropriate web page.
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub Follow_Link(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkClickedEventArgs) Handles helpRichTextBox.LinkClicked
        ' The link text goes to the shell, so web links open in the default browser.
        System.Diagnostics.Process.Start(e.LinkText)
    End Sub
End Class
