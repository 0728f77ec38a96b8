''' <summary>
''' Lets the user edit the values in g_strValue, labelled by g_strFieldName, through a fixed grid of
''' rows scrolled by VScrollBar1. Load copies the values into the g_strEdit buffer, each text box
''' writes back to that buffer when validated, and scrolling repaints the rows from it. cmdSet
''' copies the buffer into g_strValue before closing, while cmdCancel closes without copying;
''' closing blanks the buffer either way.
''' </summary>
Public Class frmProperty
    ''' <summary>
    ''' Highest row suffix on the form, so rows 00 to 11 show twelve fields at once.
    ''' </summary>
    Private Const mcst_intLineCNT As Integer = 11

    Private Sub frmProperty_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Dim i As Integer

        ' With no field list the buffer is left alone; otherwise each buffered edit is blanked
        ' after Set or Cancel alike.
        If g_strFieldName Is Nothing Then
            Exit Sub
        End If

        For i = 0 To UBound(g_strFieldName)
            g_strEdit(i) = ""
        Next i
    End Sub


    Private Sub frmProperty_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim i As Integer

        If g_strFieldName Is Nothing Then
            Exit Sub
        End If

        VScrollBar1.Value = 0
        ' The scroll value is the field index shown in row 00; with at most twelve fields nothing
        ' scrolls.
        If UBound(g_strFieldName) < mcst_intLineCNT Then
            VScrollBar1.Maximum = 0
        Else
            VScrollBar1.Maximum = UBound(g_strFieldName) - mcst_intLineCNT

            ' A scroll bar only reaches Maximum - LargeChange + 1, so Maximum is padded by
            ' LargeChange - 1. For UBound 30: LargeChange 8, Maximum 26, top value 19, showing
            ' fields 19 to 30.
            If UBound(g_strFieldName) - mcst_intLineCNT - mcst_intLineCNT < 1 Then
                VScrollBar1.LargeChange = 1
            Else
                VScrollBar1.LargeChange = UBound(g_strFieldName) - mcst_intLineCNT - mcst_intLineCNT
                VScrollBar1.Maximum = UBound(g_strFieldName) - mcst_intLineCNT + VScrollBar1.LargeChange - 1
            End If
        End If

        ' The buffer must be filled before msub_setFieldName, which fills the text boxes from it.
        For i = 0 To UBound(g_strFieldName)
            g_strEdit(i) = g_strValue(i)
        Next i
        Call msub_setFieldName()
    End Sub

    ''' <summary>
    ''' Repaints every row for the current scroll position: row i shows field i + VScrollBar1.Value,
    ''' and rows past the last field are hidden and emptied.
    ''' </summary>
    Private Sub msub_setFieldName()
        Dim i As Integer
        Dim objCtl As Object
        Dim objLblNo As Label
        Dim objLblFieldName As Label
        Dim objTxtProperty As TextBox
        Dim objLblBase As Label

        For Each objCtl In Me.Controls
            ' The last two characters of a control's name give its row; for other names i keeps
            ' the previous control's value.
            If IsNumeric(Mid(objCtl.Name, objCtl.Name.Length - 1, 2)) Then
                i = Mid(objCtl.Name, objCtl.Name.Length - 1, 2)
            End If

            Select Case Mid(objCtl.name, 1, 5)
                Case "lblNo"
                    objLblNo = objCtl
                    If i + VScrollBar1.Value > UBound(g_strFieldName) Then
                        objLblNo.Visible = False
                        objLblNo.Text = ""
                    Else
                        objLblNo.Visible = True
                        ' Shown numbers are one-based, so row 00 at scroll value 19 reads 20.
                        objLblNo.Text = i + VScrollBar1.Value + 1
                    End If
                    objLblNo.BackColor = Me.BackColor
                Case "lblFi"
                    objLblFieldName = objCtl
                    If i + VScrollBar1.Value > UBound(g_strFieldName) Then
                        objLblFieldName.Visible = False
                        objLblFieldName.Text = ""
                    Else
                        objLblFieldName.Visible = True
                        objLblFieldName.Text = g_strFieldName(i + VScrollBar1.Value)
                    End If
                    objLblFieldName.BackColor = Me.BackColor
                Case "txtPr"
                    objTxtProperty = objCtl
                    If i + VScrollBar1.Value > UBound(g_strFieldName) Then
                        objTxtProperty.Visible = False
                        objTxtProperty.Text = ""
                    Else
                        objTxtProperty.Visible = True
                        objTxtProperty.Text = g_strEdit(i + VScrollBar1.Value)
                    End If
                Case "lblBa"
                    objLblBase = objCtl
                    If i + VScrollBar1.Value > UBound(g_strFieldName) Then
                        objLblBase.Visible = False
                    Else
                        objLblBase.Visible = True
                    End If
                    objLblBase.BackColor = Me.BackColor
            End Select
        Next objCtl
    End Sub

    Private Sub txtProperty00_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
            txtProperty00.Validated, _
            txtProperty01.Validated, _
            txtProperty02.Validated, _
            txtProperty03.Validated, _
            txtProperty04.Validated, _
            txtProperty05.Validated, _
            txtProperty06.Validated, _
            txtProperty07.Validated, _
            txtProperty08.Validated, _
            txtProperty09.Validated, _
            txtProperty10.Validated, _
            txtProperty11.Validated

        ' The row suffix plus the scroll offset maps this box to its field. Hidden boxes past the
        ' last field, and all boxes when there are no fields, map to none (Mono validates them too
        ' when the form closes).
        If sender.Visible AndAlso g_strFieldName IsNot Nothing Then
            g_strEdit(CInt(Mid(sender.Name, sender.Name.Length - 1, 2)) + VScrollBar1.Value) = sender.Text
        End If
    End Sub

    ''' <summary>
    ''' Edits live in the buffer, so after a scroll each field's stored edit reappears in its new
    ''' row.
    ''' </summary>
    Private Sub VScrollBar1_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles VScrollBar1.Scroll
        Call msub_setFieldName()
    End Sub

    ''' <summary>
    ''' Commits the buffer before closing, since FormClosed blanks it.
    ''' </summary>
    Private Sub cmdSet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSet.Click
        Dim i As Integer
        If g_strFieldName IsNot Nothing Then
            For i = 0 To UBound(g_strFieldName)
                g_strValue(i) = g_strEdit(i)
            Next i
        End If
        Me.Close()
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        ' Closing without copying leaves g_strValue unchanged.
        Me.Close()
    End Sub
End Class
