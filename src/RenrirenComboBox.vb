''' <summary>
''' Wraps the inner combo box cmbBox and tracks an original selected index, painting the box yellow
''' while the current selection differs from it. Assigning SelectedIndex, calling ApplyValue or
''' setting IsChanged to False makes the current selection the original; SetOriginal sets it
''' explicitly. A user selection change recolours, clears highlighted text and re-raises
''' SelectedIndexChanged to the host.
''' </summary>
Public Class RenrirenComboBox
    Public Event SelectedIndexChanged As EventHandler
    Private originalBackColor As System.Drawing.Color
    ''' <summary>
    ''' -1 matches the inner box's index when nothing is selected, so a fresh control reports no
    ''' change.
    ''' </summary>
    Private originalSelected As Integer = -1

    Property Enabled() As Boolean
        Get
            Return cmbBox.Enabled
        End Get
        Set(ByVal Value As Boolean)
            MyBase.Enabled = Value
            cmbBox.Enabled = Value
        End Set
    End Property

    Public Sub ApplyValue()
        originalSelected = SelectedIndex
        SetColour()
    End Sub

    Public Property Text() As String
        Get
            Return cmbBox.Text
        End Get
        Set(ByVal Value As String)
            cmbBox.Text = Value
        End Set
    End Property

    Public Property SelectedIndex() As Integer
        Get
            Return cmbBox.SelectedIndex
        End Get
        Set(ByVal Value As Integer)
            ' The original is stored before the index is assigned, so the SelectedIndexChanged
            ' handler triggered by the assignment sees a match and keeps the normal colour.
            originalSelected = Value
            cmbBox.SelectedIndex = Value
        End Set
    End Property

    ReadOnly Property Count() As Integer
        Get
            Return cmbBox.Items.Count
        End Get
    End Property

    Public Property DropDownStyle() As System.Windows.Forms.ComboBoxStyle
        Get
            Return cmbBox.DropDownStyle
        End Get
        Set(ByVal Value As System.Windows.Forms.ComboBoxStyle)
            cmbBox.DropDownStyle = Value
        End Set
    End Property

    ReadOnly Property Items() As System.Windows.Forms.ComboBox.ObjectCollection
        Get
            Return cmbBox.Items
        End Get
    End Property

    Public Property FormattingEnabled() As Boolean
        Get
            Return cmbBox.FormattingEnabled
        End Get
        Set(ByVal Value As Boolean)
            cmbBox.FormattingEnabled = Value
        End Set
    End Property

    Public Property FlatStyle() As System.Windows.Forms.FlatStyle
        Get
            Return cmbBox.FlatStyle
        End Get
        Set(ByVal Value As System.Windows.Forms.FlatStyle)
            cmbBox.FlatStyle = Value
        End Set
    End Property

    Public Property IsChanged() As Boolean
        Get
            Return Not (cmbBox.SelectedIndex = originalSelected)
        End Get
        Set(ByVal Value As Boolean)
            ' Setting False makes the current selection the original and restores the colour;
            ' setting True only paints yellow and leaves originalSelected alone.
            If Value = False Then
                originalSelected = cmbBox.SelectedIndex
                cmbBox.BackColor = originalBackColor
            Else
                cmbBox.BackColor = Color.Yellow
            End If
        End Set
    End Property

    Public Sub SetOriginal(ByVal original As Integer)
        originalSelected = original
        ' Example: original 2 with index 0 selected sets IsChanged True and paints yellow; with
        ' index 2 selected it sets False, which reassigns originalSelected to 2 and restores the
        ' colour.
        IsChanged = Not (cmbBox.SelectedIndex = original)
    End Sub

    Private Sub RenrirenComboBox_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The inner box is sized 2 pixels narrower and 5 pixels shorter than the host.
        cmbBox.Width = Width - 2
        cmbBox.Height = Height - 5
        originalBackColor = cmbBox.BackColor
    End Sub

    Public Sub Clear()
        ' Only the items are removed; originalSelected keeps its value.
        cmbBox.Items.Clear()
    End Sub

    Public Sub Add(ByVal opt As String)
        cmbBox.Items.Add(opt)
    End Sub

    Private Sub SetColour()
        If cmbBox.SelectedIndex = originalSelected Then
            cmbBox.BackColor = originalBackColor
        Else
            cmbBox.BackColor = Color.Yellow
        End If
    End Sub

    Private Sub cmbBox_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbBox.SelectedIndexChanged
        SetColour()
        ' Drops any text highlight the new selection leaves in the editable part.
        cmbBox.SelectionLength = 0
        RaiseEvent SelectedIndexChanged(sender, e)
    End Sub
End Class
