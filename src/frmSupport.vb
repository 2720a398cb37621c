' Lets the user browse support topics, open one to read its message thread, start a new topic, and
' answer or delete one, all through the RalnonorService client held in ralnonor. GetSupportInfo
' fills the shared DataSet DS with three tables (departments, topics and messages). Three
' DataViews wrap these tables and feed the grid, the department combo and the thread view. Two
' tab-like buttons switch between the topics list and the new-topic panel, and selectedPage
' records which one is active. Double-clicking a grid row stores selectedTopicId and shows the
' thread panel, whose boxes are stacked by hand using the running AvilibleHeight offset. Every
' service call that changes data is followed by a full reload through btnRefresh_Click.
Imports System.Globalization
Imports System.Windows.Forms

Friend Class frmSupport
    ''' <summary>
    ''' 0 means the topics-list tab is active and 1 the new-topic tab; the hover handlers leave the
    ''' active button alone so it keeps AppColor.
    ''' </summary>
    Dim selectedPage As Integer = 0
    ''' <summary>
    ''' Refilled by GetSupportInfo on load and on every refresh; the code reads table 0 as
    ''' departments, 1 as topics and 2 as messages.
    ''' </summary>
    Dim DS As New DataSet
    Dim ralnonor As New RalnonorService.RalnonorServiceClient
    ''' <summary>
    ''' PersianCalendar used to turn dates into year\month\day text for grid cells and message
    ''' boxes.
    ''' </summary>
    Dim jc As New PersianCalendar
    ''' <summary>
    ''' The three views are created once, and each load or refresh only swaps their Table, so the
    ''' grid and combo stay bound to the same view objects.
    ''' </summary>
    Dim DepartmentsDV As New DataView
    Dim TopicsDV As New DataView
    Dim MessagesDV As New DataView
    ''' <summary>
    ''' Next free Top, in pixels, inside pnlMessages. showMessages resets it to 10, and each added
    ''' box advances it by its height plus a 10-pixel gap, so a 70-high box placed at 10 moves it to
    ''' 90.
    ''' </summary>
    Dim AvilibleHeight As Integer = 10
    ''' <summary>
    ''' Id of the topic last opened by double-click. The delete, answer and topic-refresh handlers
    ''' all act on it, so it stays Nothing until a row has been opened.
    ''' </summary>
    Dim selectedTopicId As String
    ''' <summary>
    ''' Accent color. Load copies it onto the bottom panel, color bar and title labels once, while
    ''' the tab buttons and message boxes read it each time they are styled.
    ''' </summary>
    Friend AppColor As Color = Color.OliveDrab
#Region "TabControll"
    
    ''' <summary>
    ''' The hover handlers for both tab buttons change the color only while their button is not the
    ''' selected page, so the active tab keeps AppColor.
    ''' </summary>
    Private Sub btnNewTopic_MouseLeave(sender As Object, e As EventArgs) Handles btnNewTopic.MouseLeave
        If selectedPage <> 1 Then
            btnNewTopic.BackColor = Color.White
        End If
    End Sub

    Private Sub btnNewTopic_MouseMove(sender As Object, e As MouseEventArgs) Handles btnNewTopic.MouseMove
        If selectedPage <> 1 Then
            btnNewTopic.BackColor = Color.YellowGreen
        End If
    End Sub

    Private Sub btnTopics_MouseLeave(sender As Object, e As EventArgs) Handles btnTopics.MouseLeave
        If selectedPage <> 0 Then
            btnTopics.BackColor = Color.White
        End If
    End Sub

    Private Sub btnTopics_MouseMove(sender As Object, e As MouseEventArgs) Handles btnTopics.MouseMove
        If selectedPage <> 0 Then
            btnTopics.BackColor = Color.YellowGreen
        End If
    End Sub

    ''' <summary>
    ''' Makes the topics list the active page: styles this button as selected and the other as
    ''' unselected, then hides the thread and new-topic panels. Other handlers call it directly to
    ''' return to the list.
    ''' </summary>
    Private Sub btnTopics_Click(sender As Object, e As EventArgs) Handles btnTopics.Click
        selectedPage = 0
        btnTopics.BackColor = AppColor
        btnTopics.Font = New Font("Tahoma", 10, FontStyle.Bold)
        btnTopics.ForeColor = Color.White
        btnTopics.BorderStyle = BorderStyle.None

        btnNewTopic.BackColor = Color.White
        btnNewTopic.Font = New Font("Tahoma", 10, FontStyle.Regular)
        btnNewTopic.ForeColor = Color.Black
        btnNewTopic.BorderStyle = BorderStyle.FixedSingle

        pnlTopic.Visible = False
        pnlNewTopic.Visible = False
        pnlTopics.Visible = True
    End Sub

    ''' <summary>
    ''' Mirror of btnTopics_Click for the new-topic page; it sets selectedPage to 1 and shows only
    ''' pnlNewTopic.
    ''' </summary>
    Private Sub btnNewConverstation_Click(sender As Object, e As EventArgs) Handles btnNewTopic.Click
        selectedPage = 1
        btnNewTopic.BackColor = AppColor
        btnNewTopic.Font = New Font("Tahoma", 10, FontStyle.Bold)
        btnNewTopic.ForeColor = Color.White
        btnNewTopic.BorderStyle = BorderStyle.None

        btnTopics.BackColor = Color.White
        btnTopics.Font = New Font("Tahoma", 10, FontStyle.Regular)
        btnTopics.ForeColor = Color.Black
        btnTopics.BorderStyle = BorderStyle.FixedSingle

        pnlTopics.Visible = False
        pnlTopic.Visible = False
        pnlNewTopic.Visible = True
    End Sub
#End Region
    ''' <summary>
    ''' If GetSupportInfo returns False, nothing is bound and the grid stays empty. Any exception,
    ''' for example from a column name the table lacks, is shown in a message box instead of
    ''' escaping the Load event.
    ''' </summary>
    Private Sub frmSupport_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            pnlBottom.BackColor = AppColor
            ColorBar1.BackColor = AppColor
            lblTopicTitle.ForeColor = AppColor
            lblNewTopicTitle.ForeColor = AppColor
            ' DS is passed in to be filled, and the indexes below depend on the departments,
            ' topics and messages order.
            If ralnonor.GetSupportInfo(MainModule.AppSecurity, DS) Then
                DepartmentsDV.Table = DS.Tables(0)
                TopicsDV.Table = DS.Tables(1)
                MessagesDV.Table = DS.Tables(2)

                dgvTopics.DataSource = TopicsDV
                cmbDepartment.DataSource = DepartmentsDV

                cmbDepartment.DisplayMember = "DepartmentTitle"

                ' Grid columns are generated from table 1, so every name used here must exist
                ' there. Bookkeeping columns such as Id are hidden but still readable, which the
                ' double-click handler relies on.
                dgvTopics.Columns("Id").HeaderText = "کد"
                dgvTopics.Columns("DepartmentId").HeaderText = "کد دپارتمان"
                dgvTopics.Columns("DepartmentTitle").HeaderText = "دپارتمان"
                dgvTopics.Columns("ConversationTitle").HeaderText = "عنوان تاپیک"
                dgvTopics.Columns("LastDate").HeaderText = "تاریخ آخرین پیام"
                dgvTopics.Columns("MessagesCount").HeaderText = "تعداد پیام ها"

                dgvTopics.Columns("DepartmentId").Visible = False
                dgvTopics.Columns("TopicMessage").Visible = False
                dgvTopics.Columns("StartDate").Visible = False
                dgvTopics.Columns("Seen").Visible = False
                dgvTopics.Columns("Id").Visible = False


                dgvTopics.Columns("DepartmentTitle").Width = 120
                dgvTopics.Columns("ConversationTitle").Width = 180
                dgvTopics.Columns("LastDate").Width = 160
                dgvTopics.Columns("MessagesCount").Width = 105

                ' Counts rows of the underlying table rather than the filtered view, so the total
                ' ignores any search filter.
                lblTopicsCount.Text = "تعداد کل تاپیک ها : " & TopicsDV.Table.Rows.Count
            End If
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' The search box holds a placeholder text when empty; clicking or focusing it selects the
    ''' placeholder so that typing replaces it.
    ''' </summary>
    Private Sub txtSearch_Click(sender As Object, e As EventArgs) Handles txtSearch.Click
        If txtSearch.Text = "جستجو..." Then
            txtSearch.SelectAll()
        End If
    End Sub

    Private Sub txtSearch_GotFocus(sender As Object, e As EventArgs) Handles txtSearch.GotFocus
        If txtSearch.Text = "جستجو..." Then
            txtSearch.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' Putting the placeholder back also raises TextChanged, which clears the grid filter.
    ''' </summary>
    Private Sub txtSearch_LostFocus(sender As Object, e As EventArgs) Handles txtSearch.LostFocus
        If txtSearch.Text = "" Then
            txtSearch.Text = "جستجو..."
        End If
    End Sub

    ''' <summary>
    ''' Filters the grid on every keystroke by calling the search handler directly; the placeholder
    ''' is shown dimmed.
    ''' </summary>
    Private Sub txtSearch_TextChanged(sender As Object, e As EventArgs) Handles txtSearch.TextChanged
        If txtSearch.Text = "جستجو..." Then
            txtSearch.ForeColor = Color.DimGray
        Else
            txtSearch.ForeColor = Color.Black
        End If
        btnSearch_Click(New System.Object, New System.EventArgs())
    End Sub

    ''' <summary>
    ''' Reloads everything from the service and rebinds. It runs after each new topic, answer and
    ''' delete, as well as from the refresh button.
    ''' </summary>
    Private Sub btnRefresh_Click(sender As Object, e As EventArgs) Handles btnRefresh.Click
        Try
            If ralnonor.GetSupportInfo(MainModule.AppSecurity, DS) Then
                DepartmentsDV.Table = DS.Tables(0)
                TopicsDV.Table = DS.Tables(1)
                MessagesDV.Table = DS.Tables(2)

                dgvTopics.DataSource = TopicsDV
                ' Setting DataSource to Nothing first makes the combo rebind, because assigning
                ' the same DataView instance again is not treated as a change.
                cmbDepartment.DataSource = Nothing
                cmbDepartment.DataSource = DepartmentsDV

                cmbDepartment.DisplayMember = "DepartmentTitle"

                dgvTopics.Columns("Id").HeaderText = "کد"
                dgvTopics.Columns("DepartmentId").HeaderText = "کد دپارتمان"
                dgvTopics.Columns("DepartmentTitle").HeaderText = "دپارتمان"
                dgvTopics.Columns("ConversationTitle").HeaderText = "عنوان تاپیک"
                dgvTopics.Columns("LastDate").HeaderText = "تاریخ آخرین پیام"
                dgvTopics.Columns("MessagesCount").HeaderText = "تعداد پیام ها"

                dgvTopics.Columns("DepartmentId").Visible = False
                dgvTopics.Columns("TopicMessage").Visible = False
                dgvTopics.Columns("StartDate").Visible = False
                dgvTopics.Columns("Seen").Visible = False
                dgvTopics.Columns("Id").Visible = False


                dgvTopics.Columns("DepartmentTitle").Width = 120
                dgvTopics.Columns("ConversationTitle").Width = 180
                dgvTopics.Columns("LastDate").Width = 160
                dgvTopics.Columns("MessagesCount").Width = 105
                ' Re-applies the current search text so the reloaded grid shows the same filtered
                ' subset.
                btnSearch_Click(New System.Object, New System.EventArgs())
                lblTopicsCount.Text = "تعداد کل تاپیک ها : " & TopicsDV.Table.Rows.Count
            End If
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Any text other than the placeholder, including an empty string, becomes a contains-match
    ''' over department title, topic title and topic body; the placeholder clears the filter.
    ''' </summary>
    Private Sub btnSearch_Click(sender As Object, e As EventArgs) Handles btnSearch.Click
        If txtSearch.Text <> "جستجو..." Then
            Dim searchText As String = EscapeLikeValue(txtSearch.Text)
            TopicsDV.RowFilter = "DepartmentTitle LIKE '%" & searchText & "%' OR ConversationTitle LIKE '%" & searchText & "%' OR TopicMessage LIKE '%" & searchText & "%'"
        Else
            TopicsDV.RowFilter = ""
        End If
    End Sub

    ''' <summary>
    ''' Makes user text literal inside a DataView LIKE pattern by wrapping wildcard and bracket
    ''' characters in brackets and doubling single quotes. For example, 50%'s becomes 50[%]''s, so
    ''' it can neither end the quoted literal nor act as a wildcard.
    ''' </summary>
    Private Function EscapeLikeValue(value As String) As String
        Dim sb As New System.Text.StringBuilder
        For Each c As Char In value
            Select Case c
                Case "*"c, "%"c, "["c, "]"c
                    sb.Append("[").Append(c).Append("]")
                Case "'"c
                    sb.Append("''")
                Case Else
                    sb.Append(c)
            End Select
        Next
        Return sb.ToString
    End Function

    ''' <summary>
    ''' Discards the draft topic and returns to the list through the topics tab handler.
    ''' </summary>
    Private Sub btnCancelConverstation_Click(sender As Object, e As EventArgs) Handles btnCancelTopic.Click
        txtNewTopicMessage.Clear()
        txtTopicTitle.Clear()
        btnTopics_Click(New System.Object, New System.EventArgs())
    End Sub

    ''' <summary>
    ''' Checks title, then body, then department, stopping at the first missing one and focusing
    ''' that field.
    ''' </summary>
    Private Sub btnMakeTopic_Click(sender As Object, e As EventArgs) Handles btnMakeTopic.Click
        If txtTopicTitle.Text = "" Then
            MsgBox("لطفاً عنوان تاپیک را مشخص نمایید.")
            txtTopicTitle.Focus()
            Exit Sub
        End If
        If txtNewTopicMessage.Text = "" Then
            MsgBox("لطفاً متن تاپیک را مشخص نمایید.")
            txtNewTopicMessage.Focus()
            Exit Sub
        End If
        ' SelectedIndex is -1 when nothing is chosen, which includes an empty departments table.
        If cmbDepartment.SelectedIndex = -1 Then
            MsgBox("لطفاً دپارتمان پشتیبانی را مشخص نمایید.")
            cmbDepartment.Focus()
            Exit Sub
        End If

        Dim newTopic As New RalnonorService.IRalnonorServiceTopic
        ' SelectedIndex is used as a row index into DepartmentsDV. This relies on the combo being
        ' bound to that same view in the same order.
        newTopic.DepartmentId = DepartmentsDV(cmbDepartment.SelectedIndex)("Id").ToString
        newTopic.Name = txtTopicTitle.Text
        newTopic.Message = txtNewTopicMessage.Text

        ' On success the data is reloaded before switching tabs, so the new topic is already in
        ' the grid.
        If ralnonor.StartNewTopic(MainModule.AppSecurity, newTopic) Then
            btnRefresh_Click(New System.Object, New System.EventArgs())
            btnTopics_Click(New System.Object, New System.EventArgs())
        Else
            MsgBox("درخواست پشتیبانی با خطا همراه بود.")
        End If
    End Sub
    Private Sub dgvTopics_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles dgvTopics.CellFormatting
        ' Only the column at index 5 is rewritten, from a Date into Persian calendar text. Parts
        ' are not zero-padded, so 7 minutes shows as 7 rather than 07.
        If e.ColumnIndex = 5 Then
            Dim y As Date = CDate(e.Value)
            e.Value = jc.GetYear(y) & "\" & jc.GetMonth(y) & "\" & jc.GetDayOfMonth(y) & " , " & y.Hour & ":" & y.Minute & ":" & y.Second
        End If
    End Sub
#Region "pnlTopics"
    ''' <summary>
    ''' Uses the grid's first selected row, which is not necessarily the cell under the mouse, and
    ''' stores its hidden Id for the delete, answer and refresh handlers.
    ''' </summary>
    Private Sub dgvTopics_CellMouseDoubleClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles dgvTopics.CellMouseDoubleClick
        If dgvTopics.SelectedRows.Count > 0 Then
            selectedTopicId = dgvTopics.SelectedRows(0).Cells("Id").Value.ToString
            showMessages(dgvTopics.SelectedRows(0).Cells("Id").Value.ToString)
            pnlTopic.Visible = True
            pnlTopics.Visible = False
        End If
    End Sub
#End Region
#Region "pnlTopic"
    Private Sub btnBackToTopics_Click(sender As Object, e As EventArgs) Handles btnBackToTopics.Click
        ' Reuses the tab handler to restore tab styling and the list panel.
        btnTopics_Click(New System.Object, New System.EventArgs())
    End Sub

    ''' <summary>
    ''' Replaces the button strip with the answer editor; Send stays disabled until
    ''' txtAnswer_TextChanged sees some text.
    ''' </summary>
    Private Sub btnMakeAnswer_Click(sender As Object, e As EventArgs) Handles btnMakeAnswer.Click
        pnlAnswer.Visible = True
        pnlControls.Visible = False
        btnSendAnswer.Enabled = False
    End Sub

    Private Sub btnAnswerCancel_Click(sender As Object, e As EventArgs) Handles btnAnswerCancel.Click
        pnlControls.Visible = True
        pnlAnswer.Visible = False
    End Sub

    Private Sub btnDeleteTopic_Click(sender As Object, e As EventArgs) Handles btnDeleteTopic.Click
        ' Nothing is sent unless the user confirms. On success the data is reloaded and the list
        ' is shown again.
        If MsgBox("آیا از حذف تاپیک جاری اطمینان دارید؟", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            If ralnonor.DeleteTopic(MainModule.AppSecurity, selectedTopicId) Then
                MsgBox("تاپیک مورد نظر حذف شد.", MsgBoxStyle.Information)
                btnRefresh_Click(New System.Object, New System.EventArgs())
                btnTopics_Click(New System.Object, New System.EventArgs())
            Else
                MsgBox("حذف تاپیک با خطا همراه بود.", MsgBoxStyle.Exclamation)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Posts the reply and, on success, appends a box for it below the current thread instead of
    ''' rebuilding the whole thread.
    ''' </summary>
    Private Sub btnSendAnswer_Click(sender As Object, e As EventArgs) Handles btnSendAnswer.Click
        Dim answer As New RalnonorService.IRalnonorServiceMessage
        answer.Message = txtAnswer.Text
        ' Type False is the message kind that showMessages draws at x 80 in AppColor, so the
        ' appended box looks the same as it will after the thread is reopened.
        answer.Type = False
        answer.TopicId = selectedTopicId

        If Not ralnonor.AnswerToTopic(MainModule.AppSecurity, answer) Then
            MsgBox("ثبت پاسخ با خطا همراه بود.", MsgBoxStyle.Exclamation, Nothing)
        Else
            ' The box is stamped with the local clock at the moment of display.
            Dim dd As Date = Now()
            Dim mainGp As New GroupBox
            Dim messLbl As New Label

            With messLbl
                ' The label is docked to the top of the group box and auto-sized, so the box
                ' height works out to 40 pixels plus the label's height.
                .Dock = DockStyle.Top
                .AutoSize = True
                .MinimumSize = New Size(pnlMessages.Width - 110, 0)
                .RightToLeft = Windows.Forms.RightToLeft.Yes
                .Text = txtAnswer.Text
                .ForeColor = Color.DimGray
            End With
            With mainGp
                .RightToLeft = Windows.Forms.RightToLeft.Yes
                .Text = jc.GetYear(dd) & "\" & jc.GetMonth(dd) & "\" & jc.GetDayOfMonth(dd) & " , " & dd.Hour & ":" & dd.Minute & ":" & dd.Second
                .ForeColor = AppColor
                .Top = AvilibleHeight
                .Width = pnlMessages.Width - 100
                .Left = 80
                .Controls.Add(messLbl)
                .Height = 40 + messLbl.Height
                ' Moves the stacking offset past this box plus a 10-pixel gap, so a later append
                ' lands below it.
                AvilibleHeight += .Height + 10
            End With
            pnlMessages.Controls.Add(mainGp)
            pnlControls.Visible = True
            pnlAnswer.Visible = False
            ' This reload refreshes only the grid data; pnlMessages is rebuilt only when
            ' showMessages runs again.
            btnRefresh_Click(New System.Object, New System.EventArgs())
        End If
    End Sub

    Private Sub txtAnswer_TextChanged(sender As Object, e As EventArgs) Handles txtAnswer.TextChanged
        ' Keeps Send disabled while the reply is empty.
        If txtAnswer.Text = "" Then
            btnSendAnswer.Enabled = False
        Else
            btnSendAnswer.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Rebuilds pnlMessages for one topic. It first adds a box for the topic's own opening message,
    ''' then one box per message row of that topic, stacked top-down starting from 10.
    ''' </summary>
    Private Sub showMessages(topicId As String)
        ' Removes and disposes the boxes of the previously shown topic before building new ones
        ' from the top.
        For Each c As Control In pnlMessages.Controls.Cast(Of Control).ToArray()
            ' ToArray takes a snapshot first, because disposing a control removes it from the
            ' collection being looped over.
            c.Dispose()
        Next
        pnlMessages.Controls.Clear()
        ' The topics filter is replaced for the moment so that row 0 of TopicsDV is this topic; it
        ' is put back at the end so the grid's search filter returns.
        Dim oldFilter As String = TopicsDV.RowFilter
        TopicsDV.RowFilter = "Id=" & topicId
        lblTopicTitle.Text = "           " & TopicsDV(0)("ConversationTitle")

        AvilibleHeight = 10

        ' The opening box comes from the topic row's StartDate and TopicMessage, not from the
        ' messages table.
        Dim messageDate As Date = CDate(TopicsDV(0)("StartDate"))
        Dim topicGB As New GroupBox
        Dim topicLbl As New Label

        With topicLbl
            .Dock = DockStyle.Top
            .AutoSize = True
            .MinimumSize = New Size(pnlMessages.Width - 110, 0)
            .RightToLeft = Windows.Forms.RightToLeft.Yes
            .Text = TopicsDV(0)("TopicMessage")
            .ForeColor = Color.DimGray
        End With

        With topicGB
            .RightToLeft = Windows.Forms.RightToLeft.Yes
            .Text = jc.GetYear(messageDate) & "\" & jc.GetMonth(messageDate) & "\" & jc.GetDayOfMonth(messageDate) & " , " & messageDate.Hour & ":" & messageDate.Minute & ":" & messageDate.Second
            .ForeColor = AppColor
            .Top = AvilibleHeight
            .Width = pnlMessages.Width - 100
            .Left = 80
            .Controls.Add(topicLbl)
            .Height = 40 + topicLbl.Height
            AvilibleHeight += .Height + 10
        End With

        pnlMessages.Controls.Add(topicGB)

        ' MessagesDV keeps this filter afterwards, and rows are drawn in the view's order.
        MessagesDV.RowFilter = "ConversationId=" & topicId
        For i = 0 To MessagesDV.Count - 1
            messageDate = CDate(MessagesDV(i)("MessageDateTime"))
            ' Rows with MessageType True are drawn at x 20 in RoyalBlue with left-to-right layout.
            ' All other rows sit at x 80 in AppColor, right-to-left, like the opening box.
            If MessagesDV(i)("MessageType") = True Then
                Dim GB As New GroupBox
                Dim Lbl As New Label

                With Lbl
                    .Dock = DockStyle.Top
                    .AutoSize = True
                    .MinimumSize = New Size(pnlMessages.Width - 110, 0)
                    .RightToLeft = Windows.Forms.RightToLeft.Yes
                    .ForeColor = Color.DimGray
                    .Text = MessagesDV(i)("Message")
                End With

                With GB
                    .RightToLeft = Windows.Forms.RightToLeft.No
                    .ForeColor = Color.RoyalBlue
                    .Width = pnlMessages.Width - 100
                    .Left = 20
                    .Text = jc.GetYear(messageDate) & "\" & jc.GetMonth(messageDate) & "\" & jc.GetDayOfMonth(messageDate) & " , " & messageDate.Hour & ":" & messageDate.Minute & ":" & messageDate.Second
                    .Controls.Add(Lbl)
                    .Height = 40 + Lbl.Height
                    .Top = AvilibleHeight
                    ' Top is set before the offset moves, so each box starts exactly where the
                    ' previous one left off.
                    AvilibleHeight += .Height + 10
                End With

                pnlMessages.Controls.Add(GB)
            Else
                Dim GB As New GroupBox
                Dim Lbl As New Label

                With Lbl
                    .Dock = DockStyle.Top
                    .AutoSize = True
                    .MinimumSize = New Size(pnlMessages.Width - 110, 0)
                    .RightToLeft = Windows.Forms.RightToLeft.Yes
                    .ForeColor = Color.DimGray
                    .Text = MessagesDV(i)("Message")
                End With

                With GB
                    .RightToLeft = Windows.Forms.RightToLeft.Yes
                    .Text = jc.GetYear(messageDate) & "\" & jc.GetMonth(messageDate) & "\" & jc.GetDayOfMonth(messageDate) & " , " & messageDate.Hour & ":" & messageDate.Minute & ":" & messageDate.Second
                    .ForeColor = AppColor
                    .Top = AvilibleHeight
                    .Width = pnlMessages.Width - 100
                    .Left = 80
                    .Controls.Add(Lbl)
                    .Height = 40 + Lbl.Height
                    AvilibleHeight += .Height + 10
                    pnlMessages.Controls.Add(GB)
                End With
            End If
        Next
        ' Restores the search filter that was active before this topic was opened.
        TopicsDV.RowFilter = oldFilter
    End Sub

    ''' <summary>
    ''' Reloads first so that showMessages reads the new tables, then rebuilds the currently open
    ''' thread.
    ''' </summary>
    Private Sub btnTopicRefresh_Click(sender As Object, e As EventArgs) Handles btnTopicRefresh.Click
        btnRefresh_Click(New System.Object, New System.EventArgs())
        showMessages(selectedTopicId)
    End Sub

#End Region

End Class
