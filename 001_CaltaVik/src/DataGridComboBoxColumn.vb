Imports System.Windows.Forms
Imports System.Drawing
Imports System.Data
Imports System.ComponentModel

''' <summary>
''' "Hosting" class for a ComboBox Control in a Cell in a Datagrid
''' </summary>
Public Class DataGridComboBoxColumn

    Inherits DataGridColumnStyle

    ' the ComboBox control
    Private myCombo As New ComboBox()
    ' this bool tells when a cell is in Edit mode
    Private isEditing As Boolean

    Public Property DataSource() As Object
        Get
            Return myCombo.DataSource
        End Get
        Set(ByVal Value As Object)
            myCombo.DataSource = Value
        End Set
    End Property
    Public Property DisplayMember() As String
        Get
            Return myCombo.DisplayMember
        End Get
        Set(ByVal Value As String)
            myCombo.DisplayMember = Value
        End Set
    End Property
    ''' <summary>
    ''' This is also used as the column name in the filter that Paint builds.
    ''' </summary>
    Public Property ValueMember() As String
        Get
            Return myCombo.ValueMember
        End Get
        Set(ByVal Value As String)
            myCombo.ValueMember = Value
        End Set
    End Property

    Public Sub New()
        ' DropDownList allows only existing items, so no free text can reach the cell.
        myCombo.DropDownStyle = ComboBoxStyle.DropDownList
        ' The combo stays hidden until Edit shows it over a visible cell.
        myCombo.Visible = False
    End Sub

    '
    ' Methods to overload (in order of call)
    ' 1. GetPreferredSize
    ' 2. Edit
    ' 3. [SomethingChanged]
    ' 4. Commit
    ' 5. [Reset]
    ' 6. Abort

    ''' <summary>Abort the edit of the cell</summary>
    ''' <param name="rowNum">The relative Row Number (Row Least)</param>
    ''' <remarks>Read the <A HREF="http://msdn.microsoft.com/library/default.asp?url=/library/en-us/cpref/html/frlrfsystemwindowsformsdatagridcolumnstyleclassabortedittopic.asp">MSDN Online</A> Documentation for more information </remarks>
    Protected Overrides Sub Abort(ByVal rowNum As Integer)
        ' tell the world that we're not editing anymore
        isEditing = False

        ' undo the effect of CommitEdit
        RemoveHandler myCombo.SelectedValueChanged, AddressOf Me.ComboBoxValueChanged

        ' make the DataGrid aware that it should repaint
        Invalidate()
    End Sub

    ''' <summary>Commit the changes to the cell to the DataSource</summary>
    ''' <param name="dataSource">The DataSource</param>
    ''' <param name="rowNum">The Relative Row Number (Row Least)</param>
    ''' <returns>Boolean indicating if the Commit() was Succesfull</returns>
    ''' <remarks>Read the <A HREF="http://msdn.microsoft.com/library/default.asp?url=/library/en-us/cpref/html/frlrfsystemwindowsformsdatagridcolumnstyleclasscommittopic.asp">MSDN Online</A> Documentation for more information </remarks>
    Protected Overrides Function Commit(ByVal dataSource As CurrencyManager, ByVal rowNum As Integer) As Boolean
        ' reset the right Bounds of myCombo to hide it
        myCombo.Bounds = Rectangle.Empty

        ' stop listening for changes of the hidden combo
        RemoveHandler myCombo.SelectedValueChanged, AddressOf Me.ComboBoxValueChanged

        ' if not editing already return true ( nothing changed ) otherwise Push the changes to the DataSource
        If Not isEditing Then Return True

        ' we are not editing anymore
        isEditing = False

        ' copy the data from myCombo into the DataGrid
        ' note that we need to protect this code because if the Popup Window
        ' is shown and the user press "Tab", the focus changes, but
        ' Edit was NOT called!!
        Try
            ' check that Combo.SelectedValue is in fact different from 
            ' the current value in the DataGrid

            ' Sets the Value in the DataGrid to the Combo Value, if they are different
            ' Check "If" so that we Dont get multiple DataCurrentAt() calls to one change in the DataGrid
            Dim o As Object
            o = myCombo.SelectedValue
            ' The DBNull test comes first, so the comparison runs only on a real value. Writing
            ' only on a difference avoids a DataGrid change when the user picked the same item.
            If IsDBNull(Me.GetColumnValueAtRow(dataSource, rowNum)) OrElse GetColumnValueAtRow(dataSource, rowNum) <> o Then
                Me.SetColumnValueAtRow(dataSource, rowNum, o)
            End If
        Catch
        End Try

        ' Paint the result
        Me.Invalidate()

        ' Success is reported even when copying the value failed and the exception was swallowed.
        Return True
    End Function

    ''' <summary>Edit the cell</summary>
    ''' <param name="source">The CurrencyManager which tells the source of the data</param>
    ''' <param name="rowNum">The relative Row Number (Row Least)</param>
    ''' <param name="bounds">The window size and position in the datagrid for the cell</param>
    ''' <param name="readOnly">Specifies if the cell is readonly. </param>
    ''' <param name="instantText">A string that specifies what text should be entered initially in the text box, or a null reference (Nothing in Visual Basic) to select all the text of the cell's current value. This might be empty (""), if in the keydown event another key was pressed</param>
    ''' <param name="cellIsVisible">Specifies if the cell is visible</param>
    ''' <remarks>Read the <A HREF="http://msdn.microsoft.com/library/default.asp?url=/library/en-us/cpref/html/frlrfsystemwindowsformsdatagridcolumnstyleclasseditroot.asp">MSDN Online</A> Documentation for more information </remarks>
    Protected Overrides Sub Edit(ByVal source As CurrencyManager, ByVal rowNum As Integer, ByVal bounds As Rectangle, ByVal [readOnly] As Boolean, ByVal instantText As String, ByVal cellIsVisible As Boolean)
        ' check for null
        If Not IsDBNull(Me.GetColumnValueAtRow(source, rowNum)) Then
            ' A DBNull cell never shows the combo, so such a cell cannot be edited through this
            ' column.
            Dim o As Object
            o = Me.GetColumnValueAtRow(source, rowNum)

            If cellIsVisible Then
                ' set the bounds of myCombo to the current Bounds of the 
                ' cell in the DataGrid ( see Commit method )
                myCombo.Bounds = New Rectangle(bounds.X + 2, bounds.Y + 2, bounds.Width - 4, bounds.Height - 4)
                ' The value is selected before the handler is added below, so this subscription
                ' does not see the initial selection as a user edit.
                myCombo.SelectedValue = o
                ' display myCombo
                myCombo.Visible = True

                ' set the color of the Popup Window
                If rowNum Mod 2 = 0 Then
                    ' Row 0 and other even rows use BackColor, and odd rows use
                    ' AlternatingBackColor, so the combo blends with the row.
                    myCombo.BackColor = DataGridTableStyle.BackColor
                Else
                    myCombo.BackColor = DataGridTableStyle.AlternatingBackColor
                End If

                ' allow the user to "detach" if desired
                AddHandler myCombo.SelectedValueChanged, AddressOf Me.ComboBoxValueChanged
            Else
                ' the Cell is not visible hence select the item with SelectedValue
                myCombo.SelectedValue = o
                ' The hidden combo still tracks the cell value. A later Commit then finds no
                ' difference and writes nothing.
                myCombo.Visible = False
            End If

            ' redraw the cell content if the cell is visible
            If myCombo.Visible Then DataGridTableStyle.DataGrid.Invalidate(bounds)
        End If
    End Sub

    ' These methods are used by the DataGrid to set the preffered size.
    ' The only sensible solution is to use myCombo.PreferredHeight

    ''' <summary>Returns the minimum height of the combo</summary>
    Protected Overrides Function GetMinimumHeight() As Integer
        ' The extra 4 pixels cover the 2-pixel inset above and below the combo in Edit.
        Return myCombo.PreferredHeight + 4
    End Function

    ''' <summary>Returns the preffered Height</summary>
    ''' <param name="value">The Current value of the Cell</param>
    Protected Overrides Function GetPreferredHeight(ByVal g As Graphics, ByVal value As Object) As Integer
        Return myCombo.PreferredHeight + 4
    End Function

    ''' <summary>Returns the preffered Size of the comboList</summary>
    ''' <param name="value">The Current value of the Cell</param>
    Protected Overrides Function GetPreferredSize(ByVal g As Graphics, ByVal value As Object) As Size
        ' The preferred width is fixed at 100 regardless of the cell value.
        Return New Size(100, myCombo.PreferredHeight + 4)
    End Function

    ''' <summary>Overloaded. Paints the contents of the cell on the Graphics by calling the Paint with a false alignToRight propert.</summary>
    ''' <param name="g">Represents the System.Drawing.Graphics to paint the contents of the cell to.</param>
    ''' <param name="bounds">The System.Drawing.Rectangle that represents the bounds to paint the contents of a cell in.</param>
    ''' <param name="source">Represents the System.Windows.Forms.CurrencyManager that this DataGridTextBoxColumn is bound to.</param>
    ''' <param name="rowNum">Indicates the number of the row in the System.Windows.Forms.CurrencyManager this System.Windows.Forms.DataGridTextBoxColumn is bound to that contains the cell to paint.</param>
    ''' <remarks>Read the Msn documentation for more details</remarks>
    Protected Overrides Sub Paint(ByVal g As Graphics, ByVal bounds As Rectangle, ByVal source As CurrencyManager, ByVal rowNum As Integer)
        ' Text is laid out left-to-right unless the caller asks otherwise.
        Paint(g, bounds, source, rowNum, False)
    End Sub

    ''' <summary>Overloaded. Paints the contents of the cell on the Graphics by calling the Paint.</summary>
    ''' <param name="g">Represents the System.Drawing.Graphics to paint the contents of the cell to.</param>
    ''' <param name="bounds">The System.Drawing.Rectangle that represents the bounds to paint the contents of the cell.</param>
    ''' <param name="source">Represents the System.Windows.Forms.CurrencyManager that this System.Windows.Forms.DataGridTextBoxColumn is bound to.</param>
    ''' <param name="rowNum">Indicates the number of the row in the System.Windows.Forms.CurrencyManager this System.Windows.Forms.DataGridTextBoxColumn is bound to that contains the cell to paint.</param>
    ''' <param name="alignToRight">True to align the text in a right-to-left fashion; False otherwise.</param>
    ''' <remarks>Read the Msn documentation for more details</remarks>
    Protected Overrides Sub Paint(ByVal g As Graphics, ByVal bounds As Rectangle, ByVal source As CurrencyManager, ByVal rowNum As Integer, ByVal alignToRight As Boolean)
        ' The default brushes are red for the background and blue for the text.
        Paint(g, bounds, source, rowNum, Brushes.Red, Brushes.Blue, alignToRight)
    End Sub

    ''' <summary>Paints the contents of the cell on the Graphics. As you create your own appearance for the cell, be sure to base your drawing on the settings of the System.Windows.Forms.DataGridColumnStyle.</summary>
    ''' <param name="g">Represents the System.Drawing.Graphics to paint the contents of the cell to.</param>
    ''' <param name="bounds">The System.Drawing.Rectangle that represents the bounds to paint the contents of the cell in.</param>
    ''' <param name="source">Represents the System.Windows.Forms.CurrencyManager that this System.Windows.Forms.DataGridTextBoxColumn is bound to.</param>
    ''' <param name="rowNum">Indicates the Number of the row in the System.Windows.Forms.CurrencyManager this System.Windows.Forms.DataGridTextBoxColumn is bound to that contains the cell to paint.</param>
    ''' <param name="backBrush">A System.Drawing.Brush used to paint the background of the cell.</param>
    ''' <param name="foreBrush">A System.Drawing.Brush used to paint the foreground of a cell.</param>
    ''' <param name="alignToRight">True to align the text in a right-to-left fashion; False otherwise.</param>
    ''' <exception cref="ArgumentNullException">foreBrush is Nothing. -or- source is Nothing. -or- backBrush is Nothing. -or- g is Nothing.</exception>
    ''' <remarks>Read the <A HREF="http://msdn.microsoft.com/library/default.asp?url=/library/en-us/cpref/html/frlrfsystemwindowsformsdatagridcolumnstyleclasspainttopic.asp">MSDN Online</A> Documentation for more information </remarks>
    Protected Overrides Sub Paint(ByVal g As Graphics, ByVal bounds As Rectangle, ByVal source As CurrencyManager, ByVal rowNum As Integer, ByVal backBrush As Brush, ByVal foreBrush As Brush, ByVal alignToRight As Boolean)
        ' obtain of the value of the cell

        If Not IsDBNull(Me.GetColumnValueAtRow(source, rowNum)) Then     ' check for dbNull
            ' A DBNull cell paints nothing, not even the background brush.
            Dim val As Object = Me.GetColumnValueAtRow(source, rowNum)

            ' Do the painting
            Dim objBounds As Rectangle = bounds

            ' repaint the background using the passed in Background color to remove the previously selected text
            g.FillRectangle(backBrush, objBounds)

            ' Now add a little spacing to the text (so it isn't too close to the left border)
            ' This seems to produce similar results to the default DataGridTextBoxColumn 
            objBounds.Offset(0, 2)
            ' Shifts the text 2 pixels down and shrinks the height by 2, so the bottom edge stays
            ' where it was.
            objBounds.Height -= 2

            ' DataSource must be a DataTable. The filter is built as ValueMember='value', e.g.
            ' "Id='5'", and the text comes from the first matching row's DisplayMember; a value
            ' with no matching row paints no text.
            Dim found() As DataRow = CType(myCombo.DataSource, DataTable).Select(myCombo.ValueMember & "='" & val.ToString().Replace("'", "''") & "'")
            Dim text As String = ""
            If found.Length > 0 Then text = CStr(found(0)(myCombo.DisplayMember))
            g.DrawString(text, Me.DataGridTableStyle.DataGrid.Font, foreBrush, RectangleF.FromLTRB(objBounds.X, objBounds.Y, objBounds.Right, objBounds.Bottom))

        End If
    End Sub

    ''' <summary>Checks if the column style should be in edit mode</summary>
    ''' <param name="value">The DataGrid in which the column is used</param>
    ''' <remarks>Called when the column is initialized</remarks>
    Protected Overrides Sub SetDataGridInColumn(ByVal value As DataGrid)
        ' set the controls owner
        MyBase.SetDataGridInColumn(value)

        ' check if the parent (the DataGrid) "did" already have a parent
        If Not myCombo.Parent Is Nothing Then
            ' A control has only one parent, so the combo leaves the previous grid before joining
            ' the new one.
            myCombo.Parent.Controls.Remove((myCombo))
        End If

        ' The value is Nothing when the column is detached from a grid. The combo then stays
        ' without a parent.
        If Not value Is Nothing Then
            value.Controls.Add(myCombo)
        End If
    End Sub


    ' Copy the content from the combo into the cell
    Private Sub ComboBoxValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' This flag makes the next Commit copy the selection into the data source.
        isEditing = True

        ' Notify the DataGrid
        MyBase.ColumnStartedEditing(myCombo)
    End Sub

End Class
