' Stand-in for MTGCComboBox, the third-party multi-column combo box that the forms use and
' that no package registry serves. Written from the forms' own calls: only the members they
' set or read. It fills its list from SourceDataTable, one item per row, taking the columns
' named in SourceDataString as the item's Col1 to Col4, and draws the drop-down rows as
' columns at the ColumnWidth widths. The colour, border and mouse properties are kept but
' change nothing in the drawing.

Public Class MTGCComboBox
    Inherits System.Windows.Forms.ComboBox

    Public Enum CaricamentoCombo
        ComboBoxItem
        ComboPieno
        DataSource
        Manual
    End Enum

    Public Enum CustomDropDownStyle
        DropDown
        STANDARD_DropDown_OWNER_DROW_STYLE
    End Enum

    Public Enum TipiBordi
        FlatXP
        Incassato_Semplice
    End Enum

    ''' <summary>
    ''' The control bound to the combo. The forms bind none.
    ''' </summary>
    Public Class ControlloAssociato
    End Class

    ''' <summary>
    ''' One row of the list. Text, the DisplayMember the designers set, is the first column.
    ''' </summary>
    Public Class MTGCComboBoxItem
        Private ReadOnly m_Columns() As String

        Public Sub New(ByVal columns() As String)
            m_Columns = columns
        End Sub

        Public Function Column(ByVal index As Integer) As String
            If index < m_Columns.Length Then Return m_Columns(index)
            Return ""
        End Function

        Public ReadOnly Property Col1() As String
            Get
                Return Column(0)
            End Get
        End Property

        Public ReadOnly Property Col2() As String
            Get
                Return Column(1)
            End Get
        End Property

        Public ReadOnly Property Col3() As String
            Get
                Return Column(2)
            End Get
        End Property

        Public ReadOnly Property Col4() As String
            Get
                Return Column(3)
            End Get
        End Property

        Public ReadOnly Property Text() As String
            Get
                Return Col1
            End Get
        End Property

        Public Overrides Function ToString() As String
            Return Col1
        End Function
    End Class

    Private m_DropDownStyle As CustomDropDownStyle

    Public Property ArrowBoxColor As Color
    Public Property ArrowColor As Color
    Public Property BindedControl As ControlloAssociato
    Public Shadows Property BorderStyle As TipiBordi
    Public Property CharacterCasing As CharacterCasing
    Public Property ColumnNum As Integer = 1
    Public Property ColumnWidth As String = "100"
    Public Property DisabledArrowBoxColor As Color
    Public Property DisabledArrowColor As Color
    Public Property DisabledBackColor As Color
    Public Property DisabledBorderColor As Color
    Public Property DisabledForeColor As Color
    Public Property DropDownArrowBackColor As Color
    Public Property DropDownBackColor As Color
    Public Property DropDownForeColor As Color
    Public Property GridLineColor As Color
    Public Property GridLineHorizontal As Boolean
    Public Property GridLineVertical As Boolean
    Public Property HighlightBorderColor As Color
    Public Property HighlightBorderOnMouseEvents As Boolean
    Public Property LoadingType As CaricamentoCombo
    Public Property ManagingFastMouseMoving As Boolean
    Public Property ManagingFastMouseMovingInterval As Integer
    Public Property NormalBorderColor As Color

    ''' <summary>
    ''' The names of the SourceDataTable columns that become Col1, Col2, ... of each item.
    ''' </summary>
    Public Property SourceDataString As String()

    ''' <summary>
    ''' DropDown leaves the box editable; the standard owner-drawn style is a fixed list.
    ''' </summary>
    Public Shadows Property DropDownStyle() As CustomDropDownStyle
        Get
            Return m_DropDownStyle
        End Get
        Set(ByVal value As CustomDropDownStyle)
            m_DropDownStyle = value
            If value = CustomDropDownStyle.DropDown Then
                MyBase.DropDownStyle = ComboBoxStyle.DropDown
            Else
                MyBase.DropDownStyle = ComboBoxStyle.DropDownList
            End If
        End Set
    End Property

    ''' <summary>
    ''' Setting the table replaces the list with one item per row, nothing chosen.
    ''' </summary>
    Public WriteOnly Property SourceDataTable() As DataTable
        Set(ByVal value As DataTable)
            BeginUpdate()
            Items.Clear()
            For Each row As DataRow In value.Rows
                Dim columns(SourceDataString.Length - 1) As String
                For i As Integer = 0 To columns.Length - 1
                    columns(i) = row(SourceDataString(i)).ToString()
                Next
                Items.Add(New MTGCComboBoxItem(columns))
            Next
            EndUpdate()
            SelectedIndex = -1
        End Set
    End Property

    ''' <summary>
    ''' Draws a drop-down row as its columns side by side; a column of width 0 is hidden. The box
    ''' itself shows the first column only.
    ''' </summary>
    Protected Overrides Sub OnDrawItem(ByVal e As DrawItemEventArgs)
        e.DrawBackground()
        If e.Index >= 0 AndAlso e.Index < Items.Count Then
            Dim item As MTGCComboBoxItem = DirectCast(Items(e.Index), MTGCComboBoxItem)
            Dim left As Integer = e.Bounds.Left
            Dim widths() As String = ColumnWidth.Split(";"c)
            If (e.State And DrawItemState.ComboBoxEdit) <> 0 Then widths = {CStr(e.Bounds.Width)}
            For i As Integer = 0 To widths.Length - 1
                Dim width As Integer = CInt(Val(widths(i)))
                If width > 0 Then
                    TextRenderer.DrawText(e.Graphics, item.Column(i), e.Font, _
                        New Rectangle(left, e.Bounds.Top, width, e.Bounds.Height), e.ForeColor, _
                        TextFormatFlags.Left Or TextFormatFlags.VerticalCenter Or TextFormatFlags.EndEllipsis)
                End If
                left += width
            Next
        End If
        e.DrawFocusRectangle()
        MyBase.OnDrawItem(e)
    End Sub

End Class
