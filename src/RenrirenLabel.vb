''' <summary>
''' Label whose text and optional tooltip are looked up by prompt id through GetAPrompt; the
''' tooltip, titled with the label text, is shown on hover or click when it is not empty.
''' </summary>
Public Class RenrirenLabel
    Inherits System.Windows.Forms.Label

    Private strTooltip As String = ""
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub
    Public Sub InitPrompt(ByVal id As String, Optional ByVal ttid As String = "")
        Me.Text = GetAPrompt(id)
        If ttid <> "" Then
            ttLabel.ToolTipTitle = Me.Text
            strTooltip = GetAPrompt(ttid)
            Dim c As Integer = 2
            ' A trailing "////" marks a continuation: for ttid "T" the prompts "T2", "T3" and so
            ' on are fetched in turn and substituted, and a lookup that returns its own id counts
            ' as missing and is substituted as empty text.
            While strTooltip.EndsWith("////")
                Dim newid As String = ttid & c.ToString
                Dim newVal As String = GetAPrompt(newid)
                If newVal.ToUpper = newid.ToUpper Then newVal = ""
                strTooltip = strTooltip.Replace("////", newVal)
                c += 1
            End While
        End If
    End Sub
    Private Sub RenrirenLabel_Tooltip(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MouseHover, Me.Click
        If strTooltip <> "" Then
            ttLabel.Show(strTooltip, Me)
        End If
    End Sub
End Class
