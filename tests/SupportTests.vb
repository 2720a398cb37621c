Public Class SupportTests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        StopStandIn()
    End Sub

    <Fact>
    Public Sub SupportDeskKeepsTopicsAndAnswersThroughTheService()
        StartStandIn()
        StartScreens()
        Dim departments, topics, found, notFound, count, boxes, afterDelete As Integer
        Dim opened As String = "", second As String = "", deleted As Boolean
        WhenShown(Of frmSupport)(Sub(frm)
                                     departments = frm.cmbDepartment.Items.Count
                                     topics = frm.dgvTopics.Rows.Count
                                     Raise(frm.btnNewTopic, "OnClick", EventArgs.Empty)
                                     ' Index 1 chooses the second of the three departments.
                                     frm.cmbDepartment.SelectedIndex = 1
                                     frm.txtTopicTitle.Text = "خطای چاپ فاکتور"
                                     frm.txtNewTopicMessage.Text = "فاکتور چاپ نمی‌شود."
                                     frm.btnMakeTopic.PerformClick()
                                     ' Search filters the grid by topic title: one match for a
                                     ' word in the title, none for another word.
                                     frm.txtSearch.Text = "چاپ"
                                     found = frm.dgvTopics.Rows.Count
                                     frm.txtSearch.Text = "پرداخت"
                                     notFound = frm.dgvTopics.Rows.Count
                                     ' The placeholder text must bring back the full list, because
                                     ' row 0 is selected next.
                                     frm.txtSearch.Text = "جستجو..."
                                     frm.dgvTopics.Rows(0).Selected = True
                                     ' A left double-click on cell 0,0 opens the selected topic in
                                     ' the conversation view.
                                     Raise(frm.dgvTopics, "OnCellMouseDoubleClick", New DataGridViewCellMouseEventArgs(0, 0, 0, 0, New MouseEventArgs(MouseButtons.Left, 2, 0, 0, 0)))
                                     opened = frm.lblTopicTitle.Text.Trim()
                                     frm.btnMakeAnswer.PerformClick()
                                     frm.txtAnswer.Text = "لطفاً چاپگر را بررسی کنید."
                                     frm.btnSendAnswer.PerformClick()
                                     ' After the answer, the topic's MessagesCount is expected to
                                     ' be 1.
                                     count = CInt(frm.dgvTopics.Rows(0).Cells("MessagesCount").Value)
                                     frm.btnTopicRefresh.PerformClick()
                                     ' After the refresh, the message panel is expected to hold
                                     ' two controls.
                                     boxes = frm.pnlMessages.Controls.Count
                                     Dim id As String = frm.dgvTopics.Rows(0).Cells("Id").Value.ToString()
                                     ' The form's private service client is read by reflection, so
                                     ' the topic can be deleted with the same AppSecurity the form
                                     ' uses.
                                     Dim ralnonor As RalnonorService.RalnonorServiceClient = CType(GetType(frmSupport).GetField("ralnonor", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(frm), RalnonorService.RalnonorServiceClient)
                                     deleted = ralnonor.DeleteTopic(MainModule.AppSecurity, id)
                                     frm.btnRefresh.PerformClick()
                                     afterDelete = frm.dgvTopics.Rows.Count
                                     ' No department is chosen here. The test relies on the
                                     ' earlier selection still being in place.
                                     Raise(frm.btnNewTopic, "OnClick", EventArgs.Empty)
                                     frm.txtTopicTitle.Text = "نصب دوباره"
                                     frm.txtNewTopicMessage.Text = "برنامه را دوباره نصب کردم."
                                     frm.btnMakeTopic.PerformClick()
                                     ' Joining every title with "|" shows that only the new topic
                                     ' remains after the delete.
                                     second = String.Join("|", frm.dgvTopics.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells("ConversationTitle").Value))
                                 End Sub)
        ' Call is needed to invoke a method directly on a New expression.
        Call New appControler().ShowSupport()
        Check()
        Assert.Equal(3, departments)
        Assert.Equal(0, topics)
        Assert.Equal(1, found)
        Assert.Equal(0, notFound)
        Assert.Equal("خطای چاپ فاکتور", opened)
        Assert.Equal(1, count)
        Assert.Equal(2, boxes)
        Assert.True(deleted)
        Assert.Equal(0, afterDelete)
        Assert.Equal("نصب دوباره", second)
        ' No message box may have been shown during the whole session.
        Assert.Empty(Messages)
    End Sub

    <Fact>
    Public Sub NewTopicAsksForADepartmentWhenNoneIsLoaded()
        StartScreens()
        WhenShown(Of frmSupport)(Sub(frm)
                                     Raise(frm.btnNewTopic, "OnClick", EventArgs.Empty)
                                     frm.txtTopicTitle.Text = "خطای چاپ فاکتور"
                                     frm.txtNewTopicMessage.Text = "فاکتور چاپ نمی‌شود."
                                     frm.btnMakeTopic.PerformClick()
                                 End Sub)
        Call New appControler().ShowSupport()
        Check()
        ' Last is used because only the final message box is the one the test needs.
        Assert.Equal("لطفاً دپارتمان پشتیبانی را مشخص نمایید.", Messages.Last())
    End Sub
End Class
