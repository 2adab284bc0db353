''' <summary>
''' Fixed-size main menu run as an MDI child. Its buttons open forms under this form's own MDI
''' parent, and Exit closes that parent. Activated puts the menu back to normal size each time,
''' since the search and detail forms open maximized.
''' </summary>
Public Class frmSwb

    '==========================================================
    Private Sub frmSwb_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'sets formstyle
        'purpose:   set border and style of form
        '           parameters:
        '           sender - button or key press that initiated the event
        '           e      - any additional info passed to the routine

        Me.FormBorderStyle = FormBorderStyle.FixedSingle

    End Sub

    '==========================================================
    Private Sub cmdViewG_Click(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles cmdViewG.Click
        'opens the form to add or view/edit a record
        'purpose:   open form to view/edit unique record
        '           parameters:
        '           sender - button or key press that initiated the event
        '           e      - any additional info passed to the routine

        Dim objGeoinfo As New frmGeoInfo()
        ' ParentForm makes the new form a sibling of this menu. If the menu has no MDI parent,
        ' ParentForm is Nothing and the form opens as a separate window.
        objGeoinfo.MdiParent = Me.ParentForm
        objGeoinfo.Show()

    End Sub

    '==========================================================
    Private Sub cmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles cmdExit.Click
        'purpose:   exit program
        '           parameters:
        '           sender - button or key press that initiated the event
        '           e      - any additional info passed to the routine

        Me.ParentForm.Close()

    End Sub

    '==========================================================
    Private Sub cmdSearchG_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSearchG.Click
        'purpose:   open search form
        '           parameters:
        '           sender - button or key press that initiated the event
        '           e      - any additional info passed to the routine

        Dim objSearch As New frmSearchDB()
        objSearch.MdiParent = Me.ParentForm
        objSearch.Show()
        ' Maximized only after Show, once the form is a child of the MDI parent.
        objSearch.WindowState = FormWindowState.Maximized

    End Sub

    '==========================================================
    Private Sub frmSwb_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        'Purpose:         I activate the form.

        'if form is maximized,returns form to normal size, otherwise error
        Me.WindowState = FormWindowState.Normal 'Restore
    End Sub

End Class
