' Lets the user copy the text, background colour and Tag of one of fifteen source labels onto one
' of the target controls by drag and drop. A mouse press on a label starts a drag whose payload is
' the label object itself. Each target's DragEnter handler accepts only payloads that carry a
' Label and gives the target a single-line border while it is offered. On drop, the target takes
' over the label's values and switches to a sunken border, so the only state passed between the
' steps is held in control properties.
Imports System.Drawing.Drawing2D
Imports System.Drawing.Text
Partial Public Class Verschieben
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared WithEvents so that Handles clauses can attach event handlers to these controls, as
    ''' is done for the labels and targets below.
    ''' </summary>
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    ''' <summary>
    ''' A long run of further WithEvents text boxes, declared in descending numeric order.
    ''' </summary>
    Friend WithEvents TextBox162 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox161 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox160 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox159 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox158 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox157 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox156 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox155 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox154 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox153 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox152 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox151 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox150 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox149 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox148 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox147 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox146 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox145 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox144 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox143 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox142 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox141 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox140 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox139 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox138 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox137 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox136 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox135 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox134 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox133 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox132 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox131 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox130 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox129 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox128 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox127 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox126 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox125 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox124 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox123 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox122 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox121 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox120 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox119 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox118 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Each label's MouseDown starts a drag that carries the Label instance itself. The drop
    ''' handler therefore reads the live control's properties at drop time rather than a snapshot
    ''' taken here. DoDragDrop does not return until the drop completes or is cancelled.
    ''' </summary>
    Private Sub Label1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label1.MouseDown
        ' Only Copy is offered, so a target can never request Move and the source label is never
        ' removed or altered by the drag.
        Label1.DoDragDrop(Label1, DragDropEffects.Copy)
    End Sub
    ''' <summary>
    ''' Same pattern as Label1, with Label2 as both the drag source and the payload.
    ''' </summary>
    Private Sub Label2_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label2.MouseDown
        Label2.DoDragDrop(Label2, DragDropEffects.Copy)
    End Sub
    ''' <summary>
    ''' Same pattern as Label1 for Label3.
    ''' </summary>
    Private Sub Label3_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label3.MouseDown
        Label3.DoDragDrop(Label3, DragDropEffects.Copy)
    End Sub
    Private Sub Label4_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label4.MouseDown
        Label4.DoDragDrop(Label4, DragDropEffects.Copy)
    End Sub
    Private Sub Label5_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label5.MouseDown
        Label5.DoDragDrop(Label5, DragDropEffects.Copy)
    End Sub
    Private Sub Label6_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label6.MouseDown
        Label6.DoDragDrop(Label6, DragDropEffects.Copy)
    End Sub
    Private Sub Label7_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label7.MouseDown
        Label7.DoDragDrop(Label7, DragDropEffects.Copy)
    End Sub
    Private Sub Label8_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label8.MouseDown
        Label8.DoDragDrop(Label8, DragDropEffects.Copy)
    End Sub
    Private Sub Label9_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label9.MouseDown
        Label9.DoDragDrop(Label9, DragDropEffects.Copy)
    End Sub
    Private Sub Label10_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label10.MouseDown
        Label10.DoDragDrop(Label10, DragDropEffects.Copy)
    End Sub
    Private Sub Label11_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label11.MouseDown
        Label11.DoDragDrop(Label11, DragDropEffects.Copy)
    End Sub
    Private Sub Label12_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label12.MouseDown
        Label12.DoDragDrop(Label12, DragDropEffects.Copy)
    End Sub
    Private Sub Label13_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label13.MouseDown
        Label13.DoDragDrop(Label13, DragDropEffects.Copy)
    End Sub
    Private Sub Label14_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label14.MouseDown
        Label14.DoDragDrop(Label14, DragDropEffects.Copy)
    End Sub
    ''' <summary>
    ''' Last of the fifteen identical drag sources; any new source label needs its own handler of
    ''' this shape.
    ''' </summary>
    Private Sub Label15_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label15.MouseDown
        Label15.DoDragDrop(Label15, DragDropEffects.Copy)
    End Sub

    ''' <summary>
    ''' Decides whether T1 accepts the current drag and marks it while the drag is over it.
    ''' </summary>
    Private Sub T1_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles T1.DragEnter

        ' A DataObject built from a Label is stored under that type's format, so this test is true
        ' for drags started by the label handlers above. Text, files and other foreign payloads
        ' fail the test.
        If e.Data.GetDataPresent(GetType(Label)) Then
            ' Copy matches the only effect the source allows. If the two did not intersect, the
            ' cursor would show no-drop.
            e.Effect = DragDropEffects.Copy
            ' The single-line border marks T1 as a valid target during the hover. It is replaced
            ' by Fixed3D when a drop lands here.
            T1.BorderStyle = BorderStyle.FixedSingle
        Else
            ' With the effect left at None, the framework does not raise DragDrop on T1 for this
            ' drag. The DragDrop handler can therefore assume the payload is a Label.
            e.Effect = DragDropEffects.None
        End If

    End Sub
    ''' <summary>
    ''' Same acceptance rule and highlight as T1, applied to T2.
    ''' </summary>
    Private Sub T2_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles T2.DragEnter

        If e.Data.GetDataPresent(GetType(Label)) Then
            e.Effect = DragDropEffects.Copy
            T2.BorderStyle = BorderStyle.FixedSingle
        Else
            e.Effect = DragDropEffects.None
        End If

    End Sub
    ''' <summary>
    ''' Same acceptance rule and highlight as T1, applied to T3.
    ''' </summary>
    Private Sub T3_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles T3.DragEnter

        If e.Data.GetDataPresent(GetType(Label)) Then
            e.Effect = DragDropEffects.Copy
            T3.BorderStyle = BorderStyle.FixedSingle
        Else
            e.Effect = DragDropEffects.None
        End If

    End Sub
    ''' <summary>
    ''' Same acceptance rule and highlight as T1, applied to T4.
    ''' </summary>
    Private Sub T4_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles T4.DragEnter

        If e.Data.GetDataPresent(GetType(Label)) Then
            e.Effect = DragDropEffects.Copy
            T4.BorderStyle = BorderStyle.FixedSingle
        Else
            e.Effect = DragDropEffects.None
        End If

    End Sub
    ''' <summary>
    ''' Same acceptance rule and highlight as T1, applied to T5.
    ''' </summary>
    Private Sub T5_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles T5.DragEnter

        If e.Data.GetDataPresent(GetType(Label)) Then
            e.Effect = DragDropEffects.Copy
            T5.BorderStyle = BorderStyle.FixedSingle
        Else
            e.Effect = DragDropEffects.None
        End If

    End Sub
    Private Sub T6_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles T6.DragEnter

        If e.Data.GetDataPresent(GetType(Label)) Then
            e.Effect = DragDropEffects.Copy
            T6.BorderStyle = BorderStyle.FixedSingle
        Else
            e.Effect = DragDropEffects.None
        End If

    End Sub
    Private Sub T7_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles T7.DragEnter

        If e.Data.GetDataPresent(GetType(Label)) Then
            e.Effect = DragDropEffects.Copy
            T7.BorderStyle = BorderStyle.FixedSingle
        Else
            e.Effect = DragDropEffects.None
        End If

    End Sub
    Private Sub T8_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles T8.DragEnter

        If e.Data.GetDataPresent(GetType(Label)) Then
            e.Effect = DragDropEffects.Copy
            T8.BorderStyle = BorderStyle.FixedSingle
        Else
            e.Effect = DragDropEffects.None
        End If

    End Sub
    Private Sub T9_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles T9.DragEnter

        If e.Data.GetDataPresent(GetType(Label)) Then
            e.Effect = DragDropEffects.Copy
            T9.BorderStyle = BorderStyle.FixedSingle
        Else
            e.Effect = DragDropEffects.None
        End If

    End Sub
    ''' <summary>
    ''' T10 through T15 follow the same acceptance test and highlight as T1.
    ''' </summary>
    Private Sub T10_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles T10.DragEnter

        If e.Data.GetDataPresent(GetType(Label)) Then
            e.Effect = DragDropEffects.Copy
            T10.BorderStyle = BorderStyle.FixedSingle
        Else
            e.Effect = DragDropEffects.None
        End If

    End Sub
    Private Sub T11_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles T11.DragEnter

        If e.Data.GetDataPresent(GetType(Label)) Then
            e.Effect = DragDropEffects.Copy
            T11.BorderStyle = BorderStyle.FixedSingle
        Else
            e.Effect = DragDropEffects.None
        End If

    End Sub
    Private Sub T12_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles T12.DragEnter

        If e.Data.GetDataPresent(GetType(Label)) Then
            e.Effect = DragDropEffects.Copy
            T12.BorderStyle = BorderStyle.FixedSingle
        Else
            e.Effect = DragDropEffects.None
        End If

    End Sub
    Private Sub T13_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles T13.DragEnter

        If e.Data.GetDataPresent(GetType(Label)) Then
            e.Effect = DragDropEffects.Copy
            T13.BorderStyle = BorderStyle.FixedSingle
        Else
            e.Effect = DragDropEffects.None
        End If

    End Sub

    Private Sub T14_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles T14.DragEnter

        If e.Data.GetDataPresent(GetType(Label)) Then
            e.Effect = DragDropEffects.Copy
            T14.BorderStyle = BorderStyle.FixedSingle
        Else
            e.Effect = DragDropEffects.None
        End If

    End Sub

    Private Sub T15_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles T15.DragEnter

        If e.Data.GetDataPresent(GetType(Label)) Then
            e.Effect = DragDropEffects.Copy
            T15.BorderStyle = BorderStyle.FixedSingle
        Else
            e.Effect = DragDropEffects.None
        End If

    End Sub

    ''' <summary>
    ''' Copies the dropped label's values onto T1. For example, dropping Label3 leaves T1 with
    ''' Label3's text, background colour and Tag. A later drop of Label7 overwrites all three
    ''' values, so T1 always reflects the most recent drop.
    ''' </summary>
    Private Sub T1_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles T1.DragDrop

        Dim lbl As Label

        ' GetData returns Object. Assigning it to a Label variable relies on an implicit narrowing
        ' conversion, which compiles only with Option Strict Off. The DragEnter test is what
        ' ensures a Label is present here.
        lbl = e.Data.GetData(GetType(Label))
        T1.Text = lbl.Text
        ' The background colour is copied along with the text, so the target visibly takes on the
        ' source label's colour.
        T1.BackColor = lbl.BackColor
        ' Restores the sunken border after DragEnter set FixedSingle, which signals that the drop
        ' has landed.
        T1.BorderStyle = BorderStyle.Fixed3D
        ' Tag carries over whatever object the label holds, so code that reads T1.Tag sees the
        ' same value as the source label.
        T1.Tag = lbl.Tag
    End Sub

    ''' <summary>
    ''' Same copy of text, colour, border and Tag as T1, applied to T2.
    ''' </summary>
    Private Sub T2_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles T2.DragDrop

        Dim lbl As Label

        lbl = e.Data.GetData(GetType(Label))
        T2.Text = lbl.Text
        T2.BackColor = lbl.BackColor
        T2.BorderStyle = BorderStyle.Fixed3D
        T2.Tag = lbl.Tag
    End Sub

    ''' <summary>
    ''' Same copy of text, colour, border and Tag as T1, applied to T3.
    ''' </summary>
    Private Sub T3_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles T3.DragDrop

        Dim lbl As Label

        lbl = e.Data.GetData(GetType(Label))
        T3.Text = lbl.Text
        T3.BackColor = lbl.BackColor
        T3.BorderStyle = BorderStyle.Fixed3D
        T3.Tag = lbl.Tag
    End Sub

    ''' <summary>
    ''' Same copy of text, colour, border and Tag as T1, applied to T4.
    ''' </summary>
    Private Sub T4_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles T4.DragDrop

        Dim lbl As Label

        lbl = e.Data.GetData(GetType(Label))
        T4.Text = lbl.Text
        T4.BackColor = lbl.BackColor
        T4.BorderStyle = BorderStyle.Fixed3D
        T4.Tag = lbl.Tag
    End Sub

    ''' <summary>
    ''' Same copy of text, colour, border and Tag as T1, applied to T5.
    ''' </summary>
    Private Sub T5_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles T5.DragDrop

        Dim lbl As Label

        lbl = e.Data.GetData(GetType(Label))
        T5.Text = lbl.Text
        T5.BackColor = lbl.BackColor
        T5.BorderStyle = BorderStyle.Fixed3D
        ' Assigned last, after the visible properties, so Tag is the final value the drop writes
        ' to T5.
        T5.Tag = lbl.Tag
    End Sub
End Class
