''' <summary>
''' Lets code on any thread update WinForms and DevExpress controls. Each public method checks the
''' target control's InvokeRequired. When it is called off the UI thread, it wraps itself in a
''' matching private delegate and passes that delegate, with its own arguments, to form.Invoke, so
''' the same method runs again on the UI thread and then makes its single property change or call.
''' form.Invoke is synchronous, so the calling thread waits until the UI thread has applied the
''' change. The class keeps no state; any exception on either thread is caught and dropped, so
''' callers get neither a result nor an error back.
''' </summary>
Public Class CMHilo

#Region "Delegate"
    ''' <summary>
    ''' Each delegate mirrors the parameter list of the public method with the same stem, so
    ''' AddressOf on that method binds and form.Invoke can hand the argument array back to it
    ''' unchanged; changing a method's parameters needs the same change here.
    ''' </summary>
    Private Delegate Sub ButtonBackColorCallBack(ByVal form As Form, ByVal btn As DevExpress.XtraEditors.SimpleButton, ByVal value As Color)
    Private Delegate Sub ButtonTextCallBack(ByVal form As Form, ByVal btn As DevExpress.XtraEditors.SimpleButton, ByVal value As String)
    Private Delegate Sub DataGridViewAddCallBack(ByVal form As Form, ByVal dgv As Windows.Forms.DataGridView, ByVal Registro() As String)
    Private Delegate Sub DataGridViewSelectedRowCallBack(ByVal form As Form, ByVal dgv As Windows.Forms.DataGridView, ByVal Indice As Integer)
    Private Delegate Sub FlowLayoutPanelAddControlCallBack(ByVal form As Form, ByVal flp As Windows.Forms.FlowLayoutPanel, ByVal value As Windows.Forms.Control)
    Private Delegate Sub FlowLayoutPanelAddControlsCallBack(ByVal form As Form, ByVal flp As Windows.Forms.FlowLayoutPanel, ByVal values As List(Of Windows.Forms.Control))
    Private Delegate Sub LabelTextCallBack(ByVal form As Form, ByVal lbl As Windows.Forms.Label, ByVal value As String)
    Private Delegate Sub PanelBackColorCallBack(ByVal form As Form, ByVal pnl As Windows.Forms.Panel, ByVal value As Color)
    Private Delegate Sub ProgressBarValueCallBack(ByVal form As Form, ByVal pb As Windows.Forms.ProgressBar, ByVal value As Integer)
    Private Delegate Sub ProgressPanelVisibleCallBack(ByVal form As Form, ByVal pb As DevExpress.XtraWaitForm.ProgressPanel, ByVal value As Boolean)
    Private Delegate Sub TableLayoutPanelResizeRowCallBack(ByVal form As Form, ByVal tlp As Windows.Forms.TableLayoutPanel, ByVal index As Integer, ByVal value As Integer)
    Private Delegate Sub TableLayoutPanelRowStyleCallBack(ByVal form As Form, ByVal tlp As Windows.Forms.TableLayoutPanel, ByVal index As Integer, ByVal value As Windows.Forms.SizeType)

    Private Delegate Sub XDataGridViewChangeValueCallBack(ByVal form As Form, ByVal gc As DevExpress.XtraGrid.GridControl, ByVal dgv As DevExpress.XtraGrid.Views.Grid.GridView, ByVal Row As Integer, ByVal Colum As String, ByVal Value As String)
    Private Delegate Sub XDataGridViewFocusedRowHandleCallBack(ByVal form As Form, ByVal gc As DevExpress.XtraGrid.GridControl, ByVal dgv As DevExpress.XtraGrid.Views.Grid.GridView, ByVal indice As Integer)
    Private Delegate Sub XLabelBackColorCallBack(ByVal form As Form, ByVal txt As DevExpress.XtraEditors.LabelControl, ByVal value As Color)
    Private Delegate Sub XLabelFontCallBack(ByVal form As Form, ByVal txt As DevExpress.XtraEditors.LabelControl, ByVal value As Font)
    Private Delegate Sub XLabelForeColorCallBack(ByVal form As Form, ByVal txt As DevExpress.XtraEditors.LabelControl, ByVal value As Color)
    Private Delegate Sub XLabelTextCallBack(ByVal form As Form, ByVal lbl As DevExpress.XtraEditors.LabelControl, ByVal value As String)
    ''' <summary>
    ''' The two picture delegates differ only in the type of their third parameter, and that type is
    ''' what makes AddressOf XPictureEdit pick the FileStream overload for this one and the Bitmap
    ''' overload for the next.
    ''' </summary>
    Private Delegate Sub XPictureEditCallBack(ByVal form As Form, ByVal pic As DevExpress.XtraEditors.PictureEdit, ByVal fs As IO.FileStream)
    Private Delegate Sub XPictureEditCallBackBitMap(ByVal form As Form, ByVal pic As DevExpress.XtraEditors.PictureEdit, ByVal fs As System.Drawing.Bitmap)
    Private Delegate Sub XPictureVisibleCallBack(ByVal form As Form, ByVal pic As DevExpress.XtraEditors.PictureEdit, ByVal value As Boolean)
    Private Delegate Sub XProgressBarValueCallBack(ByVal form As Form, ByVal pb As DevExpress.XtraEditors.ProgressBarControl, ByVal value As Integer)
    Private Delegate Sub XTextBoxBackColorCallBack(ByVal form As Form, ByVal txt As DevExpress.XtraEditors.TextEdit, ByVal value As Color)
    Private Delegate Sub XTextBoxEditValueCallBack(ByVal form As Form, ByVal txt As DevExpress.XtraEditors.TextEdit, ByVal value As String)
#End Region

#Region "Dev"
    ''' <summary>
    ''' Adds one grid row whose cells take the strings of Registro in column order, starting at the
    ''' first column; if Rows.Add rejects the array, for example because it has more values than the
    ''' grid has columns, the exception is dropped and no row appears.
    ''' </summary>
    Public Sub DataGridViewAdd(ByVal form As Form, ByVal dgv As DataGridView, ByVal Registro() As String)
        Try
            If dgv.InvokeRequired Then
                ' Off the UI thread the delegate points back at this same method, and the order of
                ' the Object array must match the delegate's parameters, because Invoke passes
                ' them by position.
                Dim cb As New DataGridViewAddCallBack(AddressOf DataGridViewAdd)
                form.Invoke(cb, New Object() {form, dgv, Registro})
            Else
                dgv.Rows.Add(Registro)
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Marks row Indice as selected and scrolls it into view; an index outside the grid's rows
    ''' makes Rows throw, and the call then ends with no change.
    ''' </summary>
    Public Sub DataGridViewSelectedRow(ByVal form As Form, ByVal dgv As DataGridView, ByVal Indice As Integer)
        Try
            If dgv.InvokeRequired Then
                Dim cb As New DataGridViewSelectedRowCallBack(AddressOf DataGridViewSelectedRow)
                form.Invoke(cb, New Object() {form, dgv, Indice})
            Else
                dgv.Rows(Indice).Selected = True
                ' Keeps ten rows visible above the selected one. For example, Indice 25 puts row
                ' 15 at the top of the view; for Indice 0 to 10 the scroll position is left as it
                ' was.
                If Indice > 10 Then dgv.FirstDisplayedScrollingRowIndex = Indice - 10
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' GridView is not a Control and has no InvokeRequired, so the thread check is made on the
    ''' GridControl; the caller must pass a view that belongs to gc, and indice is used as a row
    ''' handle.
    ''' </summary>
    Public Sub XDataGridViewFocusedRowHandle(ByVal form As Form, ByVal gc As DevExpress.XtraGrid.GridControl, ByVal dgv As DevExpress.XtraGrid.Views.Grid.GridView, ByVal indice As Integer)
        Try
            If gc.InvokeRequired Then
                Dim cb As New XDataGridViewFocusedRowHandleCallBack(AddressOf XDataGridViewFocusedRowHandle)
                form.Invoke(cb, New Object() {form, gc, dgv, indice})
            Else
                dgv.FocusedRowHandle = indice
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Writes Value into the cell at row handle Row and in the column named by Colum; the value
    ''' always arrives as a String, whatever the column's type.
    ''' </summary>
    Public Sub XDataGridViewChangeValue(ByVal form As Form, ByVal gc As DevExpress.XtraGrid.GridControl, ByVal dgv As DevExpress.XtraGrid.Views.Grid.GridView, ByVal Row As Integer, ByVal Colum As String, ByVal Value As String)
        Try
            If gc.InvokeRequired Then
                Dim cb As New XDataGridViewChangeValueCallBack(AddressOf XDataGridViewChangeValue)
                form.Invoke(cb, New Object() {form, gc, dgv, Row, Colum, Value})
            Else
                dgv.SetRowCellValue(Row, Colum, Value)
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Same pattern for a standard WinForms Label; XLabelText below does the same for the
    ''' DevExpress LabelControl.
    ''' </summary>
    Public Sub LabelText(ByVal form As Form, ByVal lbl As Label, ByVal value As String)
        Try
            If lbl.InvokeRequired Then
                Dim cb As New LabelTextCallBack(AddressOf LabelText)
                form.Invoke(cb, New Object() {form, lbl, value})
            Else
                lbl.Text = value
            End If
        Catch ex As Exception

        End Try
    End Sub

#End Region

#Region "Dev"
    Public Sub XLabelText(ByVal form As Form, ByVal lbl As DevExpress.XtraEditors.LabelControl, ByVal value As String)
        Try
            If lbl.InvokeRequired Then
                Dim cb As New XLabelTextCallBack(AddressOf XLabelText)
                form.Invoke(cb, New Object() {form, lbl, value})
            Else
                lbl.Text = value
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The three label style setters assign BackColor, ForeColor and Font straight onto the
    ''' LabelControl once they are on the UI thread.
    ''' </summary>
    Public Sub XLabelBackColor(ByVal form As Form, ByVal txt As DevExpress.XtraEditors.LabelControl, ByVal value As Color)
        Try
            If txt.InvokeRequired Then
                Dim cb As New XLabelBackColorCallBack(AddressOf XLabelBackColor)
                form.Invoke(cb, New Object() {form, txt, value})
            Else
                txt.BackColor = value
            End If
        Catch ex As Exception
        End Try
    End Sub

    Public Sub XLabelForeColor(ByVal form As Form, ByVal txt As DevExpress.XtraEditors.LabelControl, ByVal value As Color)
        Try
            If txt.InvokeRequired Then
                Dim cb As New XLabelForeColorCallBack(AddressOf XLabelForeColor)
                form.Invoke(cb, New Object() {form, txt, value})
            Else
                txt.ForeColor = value
            End If
        Catch ex As Exception
        End Try
    End Sub

    Public Sub XLabelFont(ByVal form As Form, ByVal txt As DevExpress.XtraEditors.LabelControl, ByVal value As Font)
        Try
            If txt.InvokeRequired Then
                Dim cb As New XLabelFontCallBack(AddressOf XLabelFont)
                form.Invoke(cb, New Object() {form, txt, value})
            Else
                txt.Font = value
            End If
        Catch ex As Exception
        End Try
    End Sub
#End Region

#Region "Button"
    ''' <summary>
    ''' The colour is set through the button's Appearance object, the DevExpress appearance
    ''' settings, not through the inherited BackColor property.
    ''' </summary>
    Public Sub ButtonBackColor(ByVal form As Form, ByVal btn As DevExpress.XtraEditors.SimpleButton, ByVal value As Color)
        Try
            If btn.InvokeRequired Then
                Dim cb As New ButtonBackColorCallBack(AddressOf ButtonBackColor)
                form.Invoke(cb, New Object() {form, btn, value})
            Else
                btn.Appearance.BackColor = value
            End If
        Catch ex As Exception
        End Try
    End Sub
    Public Sub ButtonText(ByVal form As Form, ByVal btn As DevExpress.XtraEditors.SimpleButton, ByVal value As String)
        Try
            If btn.InvokeRequired Then
                Dim cb As New ButtonTextCallBack(AddressOf ButtonText)
                form.Invoke(cb, New Object() {form, btn, value})
            Else
                btn.Text = value
            End If
        Catch ex As Exception
        End Try
    End Sub
#End Region

#Region "TextBox"
    ''' <summary>
    ''' Assigns the string to EditValue, the editor's value object, rather than to its Text
    ''' property.
    ''' </summary>
    Public Sub XTextBoxEditValue(ByVal form As Form, ByVal txt As DevExpress.XtraEditors.TextEdit, ByVal value As String)
        Try
            If txt.InvokeRequired Then
                Dim cb As New XTextBoxEditValueCallBack(AddressOf XTextBoxEditValue)
                form.Invoke(cb, New Object() {form, txt, value})
            Else
                txt.EditValue = value
            End If
        Catch ex As Exception
        End Try
    End Sub

    Public Sub XTextBoxBackColor(ByVal form As Form, ByVal txt As DevExpress.XtraEditors.TextEdit, ByVal value As Color)
        Try
            If txt.InvokeRequired Then
                Dim cb As New XTextBoxBackColorCallBack(AddressOf XTextBoxBackColor)
                form.Invoke(cb, New Object() {form, txt, value})
            Else
                txt.BackColor = value
            End If
        Catch ex As Exception
        End Try
    End Sub

#End Region

#Region "ProgressBar"
    ''' <summary>
    ''' A value outside the bar's Minimum to Maximum range makes ProgressBar.Value throw
    ''' ArgumentOutOfRangeException, which is dropped and leaves the bar where it was; for example,
    ''' 120 on a 0 to 100 bar has no effect.
    ''' </summary>
    Public Sub ProgressBarValue(ByVal form As Form, ByVal pb As Windows.Forms.ProgressBar, ByVal value As Integer)
        Try
            If pb.InvokeRequired Then
                Dim cb As New ProgressBarValueCallBack(AddressOf ProgressBarValue)
                form.Invoke(cb, New Object() {form, pb, value})
            Else
                pb.Value = value
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' The DevExpress bar takes its position through EditValue, so the Integer is stored there
    ''' boxed, unlike the Value property used by ProgressBarValue.
    ''' </summary>
    Public Sub XProgressBarValue(ByVal form As Form, ByVal pb As DevExpress.XtraEditors.ProgressBarControl, ByVal value As Integer)
        Try
            If pb.InvokeRequired Then
                Dim cb As New XProgressBarValueCallBack(AddressOf XProgressBarValue)
                form.Invoke(cb, New Object() {form, pb, value})
            Else
                pb.EditValue = value
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Shows or hides a DevExpress wait panel; pb here is a ProgressPanel, not a progress bar.
    ''' </summary>
    Public Sub ProgressPanelVisible(ByVal form As Form, ByVal pb As DevExpress.XtraWaitForm.ProgressPanel, ByVal value As Boolean)
        Try
            If pb.InvokeRequired Then
                Dim cb As New ProgressPanelVisibleCallBack(AddressOf ProgressPanelVisible)
                form.Invoke(cb, New Object() {form, pb, value})
            Else
                ' The callback's first parameter is a Form, matching this method's form parameter.
                pb.Visible = value
            End If
        Catch ex As Exception

        End Try
    End Sub
#End Region

#Region "Panel"

    ''' <summary>
    ''' Appends one control after the existing children; a control that already has another parent
    ''' is moved here, because a WinForms control can have only one parent.
    ''' </summary>
    Public Sub FlowLayoutPanelAddControl(ByVal form As Form, ByVal flp As Windows.Forms.FlowLayoutPanel, ByVal value As Windows.Forms.Control)
        Try
            If flp.InvokeRequired Then
                Dim cb As New FlowLayoutPanelAddControlCallBack(AddressOf FlowLayoutPanelAddControl)
                form.Invoke(cb, New Object() {form, flp, value})
            Else
                flp.Controls.Add(value)
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Replaces the panel's whole set of children with values, in list order, while
    ''' FlowLayoutPanelAddControl only appends.
    ''' </summary>
    Public Sub FlowLayoutPanelAddControls(ByVal form As Form, ByVal flp As Windows.Forms.FlowLayoutPanel, ByVal values As List(Of Windows.Forms.Control))
        Try
            If flp.InvokeRequired Then
                Dim cb As New FlowLayoutPanelAddControlsCallBack(AddressOf FlowLayoutPanelAddControls)
                form.Invoke(cb, New Object() {form, flp, values})
            Else
                ' Layout is suspended so that the clear and the range add cost one relayout, which
                ' ResumeLayout(True) performs at once, instead of one relayout per control.
                flp.SuspendLayout()
                ' Clear removes the old children without disposing them, so the caller still owns
                ' them and can reuse or dispose them.
                flp.Controls.Clear()
                ' An empty list leaves the panel with no children.
                flp.Controls.AddRange(values.ToArray)
                flp.ResumeLayout(True)
            End If
        Catch ex As Exception

        End Try
    End Sub

#End Region

#Region "PictureEditt"
    ''' <summary>
    ''' Loads an image from an open FileStream and shows a Bitmap copy of it. The caller hands fs
    ''' over to this method and must not read from it after the call, because it is closed here even
    ''' when loading fails.
    ''' </summary>
    Public Sub XPictureEdit(ByVal form As Form, ByVal pic As DevExpress.XtraEditors.PictureEdit, ByVal fs As System.IO.FileStream)
        Try
            If pic.InvokeRequired Then
                Dim cb As New XPictureEditCallBack(AddressOf XPictureEdit)
                form.Invoke(cb, New Object() {form, pic, fs})
            Else
                Dim img As System.Drawing.Image = Nothing
                Try
                    ' Image.FromStream needs its stream to stay open for as long as the image
                    ' lives, so the independent Bitmap made on the next line is what the editor
                    ' gets.
                    img = System.Drawing.Image.FromStream(fs)
                    pic.Image = New System.Drawing.Bitmap(img)
                Finally
                    ' The shown image is a copy, so the stream and the loaded image can be released
                    ' whether or not the image loaded.
                    If img IsNot Nothing Then img.Dispose()
                    fs.Close()
                End Try
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Overload for a Bitmap that is already loaded: it is assigned to EditValue as it is, and this
    ''' method makes no copy and disposes nothing, so releasing it is left to the caller.
    ''' </summary>
    Public Sub XPictureEdit(ByVal form As Form, ByVal pic As DevExpress.XtraEditors.PictureEdit, ByVal fs As System.Drawing.Bitmap)
        Try
            If pic.InvokeRequired Then
                Dim cb As New XPictureEditCallBackBitMap(AddressOf XPictureEdit)
                form.Invoke(cb, New Object() {form, pic, fs})
            Else
                pic.EditValue = fs
            End If
        Catch ex As Exception

        End Try
    End Sub
    Public Sub XPictureVisible(ByVal form As Form, ByVal pic As DevExpress.XtraEditors.PictureEdit, ByVal value As Boolean)
        Try
            If pic.InvokeRequired Then
                Dim cb As New XPictureVisibleCallBack(AddressOf XPictureVisible)
                form.Invoke(cb, New Object() {form, pic, value})
            Else
                pic.Visible = value
            End If
        Catch ex As Exception

        End Try
    End Sub

#End Region

#Region "Panel"

    ''' <summary>
    ''' Sets the BackColor of a standard WinForms Panel by the same pattern.
    ''' </summary>
    Public Sub PanelBackColor(ByVal form As Form, ByVal pnl As Panel, ByVal value As Color)

        Try
            If pnl.InvokeRequired Then
                Dim cb As New PanelBackColorCallBack(AddressOf PanelBackColor)
                form.Invoke(cb, New Object() {form, pnl, value})
            Else
                pnl.BackColor = value
            End If
        Catch ex As Exception
        End Try

    End Sub

#End Region

#Region "TableLayoutPanel"

    ''' <summary>
    ''' Sets the height of row index in the panel's RowStyles. How the number is read depends on
    ''' that row's SizeType, which TableLayoutPanelRowStyle sets: a value of 30 means 30 pixels for
    ''' Absolute, 30 percent for Percent, and is ignored for AutoSize. An index beyond
    ''' RowStyles.Count throws, and the call then ends with no change.
    ''' </summary>
    Public Sub TableLayoutPanelResizeRow(ByVal form As Form, ByVal tlp As Windows.Forms.TableLayoutPanel, ByVal index As Integer, ByVal value As Integer)

        Try
            If tlp.InvokeRequired Then
                Dim cb As New TableLayoutPanelResizeRowCallBack(AddressOf TableLayoutPanelResizeRow)
                form.Invoke(cb, New Object() {form, tlp, index, value})
            Else
                ' The Integer widens to Single, the type of RowStyle.Height.
                tlp.RowStyles(index).Height = value
            End If
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Changes how row index is sized; calling this before TableLayoutPanelResizeRow makes the
    ''' height that follows be read in the new unit.
    ''' </summary>
    Public Sub TableLayoutPanelRowStyle(ByVal form As Form, ByVal tlp As Windows.Forms.TableLayoutPanel, ByVal index As Integer, ByVal value As SizeType)

        Try
            If tlp.InvokeRequired Then
                Dim cb As New TableLayoutPanelRowStyleCallBack(AddressOf TableLayoutPanelRowStyle)
                form.Invoke(cb, New Object() {form, tlp, index, value})
            Else
                tlp.RowStyles(index).SizeType = value
            End If
        Catch ex As Exception
        End Try

    End Sub

#End Region

End Class
