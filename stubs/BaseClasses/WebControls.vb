' Stand-in for the outside runtime library BaseClasses: the web controls the markup uses. Field controls bind to a
' column of their record control's record; the markup names the column (Column, else the control's ID).
Imports System.ComponentModel
Imports System.Web
Imports System.Web.UI
Imports BaseClasses.Data
Imports BaseClasses.Utils

Namespace BaseClasses.Web.UI.WebControls

    ''' <summary>A control bound to one column of its record control's record.</summary>
    Friend Interface IFieldControl
        Sub BindValue(ByVal rec As BaseRecord, ByVal col As BaseColumn)
        Sub ReadValue(ByVal rec As BaseRecord, ByVal col As BaseColumn)
        Property Column() As String
    End Interface

    Friend Module FieldHelper
        ''' <summary>The column a field control is bound to: its Column setting, else its ID, else its ID less a trailing number.</summary>
        Function FindColumn(ByVal td As TableDefinition, ByVal name As String, ByVal id As String) As BaseColumn
            If td Is Nothing Then Return Nothing
            If name IsNot Nothing AndAlso name <> "" Then Return td.ColumnList.GetByAnyName(name)
            If id Is Nothing Then Return Nothing
            Dim c As BaseColumn = td.ColumnList.GetByAnyName(id)
            If c Is Nothing Then c = td.ColumnList.GetByAnyName(id.TrimEnd("0123456789".ToCharArray()))
            Return c
        End Function

        ''' <summary>A setting as given, or, written ?Name, the value of the URL parameter Name.</summary>
        Function Setting(ByVal c As Control, ByVal value As String) As String
            If value Is Nothing OrElse Not value.StartsWith("?") OrElse c.Page Is Nothing Then Return value
            Return c.Page.Request.QueryString(value.Substring(1))
        End Function

        Function ColumnOf(ByVal field As Control, ByVal name As String) As BaseColumn
            Dim rc As RecordControl = MiscUtils.FindAncestor(Of RecordControl)(field)
            If rc Is Nothing Then Return Nothing
            Dim t As BaseTable = rc.GetTableObject()
            If t Is Nothing Then Return Nothing
            Return FindColumn(t.TableDefinition, name, field.ID)
        End Function

        ''' <summary>The text to show for a value: a foreign key shows its display column.</summary>
        Function DisplayText(ByVal col As BaseColumn, ByVal value As ColumnValue) As String
            If value.IsNull OrElse col.FKTable Is Nothing OrElse col.FKTable = "" OrElse col.FKDisplayColumn Is Nothing OrElse col.FKDisplayColumn = "" Then Return value.ToString()
            Try
                Dim ft As BaseTable = BaseTable.CreateInstance(col.FKTable)
                Dim fcol As BaseColumn = ft.TableDefinition.ColumnList.GetByAnyName(col.FKColumn)
                Dim dcol As BaseColumn = ft.TableDefinition.ColumnList.GetByAnyName(col.FKDisplayColumn)
                If fcol Is Nothing OrElse dcol Is Nothing Then Return value.ToString()
                Dim list As ArrayList = ft.GetRecordList(New ColumnValueFilter(fcol, value.Value, BaseFilter.ComparisonOperator.EqualsTo), Nothing, BaseTable.MIN_PAGE_NUMBER, BaseTable.MIN_BATCH_SIZE)
                If list.Count = 0 Then Return value.ToString()
                Return CType(list(0), BaseRecord).GetString(dcol)
            Catch ex As TypeLoadException
                Return value.ToString()
            End Try
        End Function
    End Module

#Region "Plain controls"
    Public Class Literal
        Inherits System.Web.UI.WebControls.Literal
    End Class
    Public Class Label
        Inherits System.Web.UI.WebControls.Label
    End Class
    Public Class Image
        Inherits System.Web.UI.WebControls.Image
    End Class
    Public Class HyperLink
        Inherits System.Web.UI.WebControls.HyperLink
    End Class
    Public Class TextBox
        Inherits System.Web.UI.WebControls.TextBox
    End Class
    Public Class DropDownList
        Inherits System.Web.UI.WebControls.DropDownList
    End Class
    Public Class ScrollCoordinates
        Inherits Control
    End Class
    Public Class BasePageSettings
        Inherits Control
    End Class
    Public Class RecordRepeater
        Inherits System.Web.UI.WebControls.Repeater
    End Class
    Public Class ValidationSummary
        Inherits System.Web.UI.WebControls.ValidationSummary
    End Class

    ''' <summary>A button whose action comes from its CommandName, else from its ID or the ID of the button control holding it.</summary>
    Public Class LinkButton
        Inherits System.Web.UI.WebControls.LinkButton

        Private _url As String

        ''' <summary>The page the button opens; {0} is replaced by the selected record's key.</summary>
        Public Property RedirectUrl() As String
            Get
                Return _url
            End Get
            Set(ByVal value As String)
                _url = value
            End Set
        End Property

        Public Sub New()
            ' In this stub CausesValidation is set to false, unlike the ASP.NET LinkButton, where
            ' it defaults to true. A click therefore reaches ButtonActions.Run without the page's
            ' validators having run. Of the actions shown, only SavePage calls Page.Validate
            ' itself.
            CausesValidation = False
        End Sub

        Protected Overrides Sub OnClick(ByVal e As EventArgs)
            MyBase.OnClick(e)
            ButtonActions.Run(Me, _url)
        End Sub

        Protected Overrides Sub OnPreRender(ByVal e As EventArgs)
            MyBase.OnPreRender(e)
            If Text = "" Then
                Dim holder As UserControl = MiscUtils.FindAncestor(Of UserControl)(Me)
                If holder IsNot Nothing AndAlso holder.Attributes("Text") IsNot Nothing Then
                    Text = holder.Attributes("Text")
                Else
                    Text = ButtonActions.ActionName(Me).Replace("Button", "")
                End If
            End If
        End Sub
    End Class

    Public Class ImageButton
        Inherits System.Web.UI.WebControls.ImageButton

        Private _url As String

        Public Property RedirectUrl() As String
            Get
                Return _url
            End Get
            Set(ByVal value As String)
                _url = value
            End Set
        End Property

        Public Sub New()
            ' As with LinkButton, this stub turns CausesValidation off, where the ASP.NET
            ' ImageButton defaults it to true, so no validation runs before ButtonActions.Run.
            CausesValidation = False
        End Sub

        Protected Overrides Sub OnClick(ByVal e As System.Web.UI.ImageClickEventArgs)
            MyBase.OnClick(e)
            ButtonActions.Run(Me, _url)
        End Sub
    End Class

    ''' <summary>What a button does, by the end of its name: Save, Cancel, OK, New, Add, Edit, View, Delete, Export, Search, Filter.</summary>
    Friend Module ButtonActions
        Function ActionName(ByVal button As Control) As String
            Dim cmd As String = Nothing
            If TypeOf button Is System.Web.UI.WebControls.IButtonControl Then cmd = CType(button, System.Web.UI.WebControls.IButtonControl).CommandName
            If cmd IsNot Nothing AndAlso cmd <> "" Then Return cmd
            Dim holder As UserControl = MiscUtils.FindAncestor(Of UserControl)(button)
            If holder IsNot Nothing AndAlso holder.ID IsNot Nothing AndAlso holder.ID.EndsWith("Button") Then Return holder.ID
            Return If(button.ID, "")
        End Function

        Function Ends(ByVal name As String, ByVal ParamArray suffixes As String()) As Boolean
            For Each s As String In suffixes
                If name.EndsWith(s, StringComparison.OrdinalIgnoreCase) Then Return True
            Next
            Return False
        End Function

        Sub Run(ByVal button As Control, ByVal url As String)
            Dim page As BasePage = TryCast(button.Page, BasePage)
            If page Is Nothing Then Return
            Dim holder As UserControl = MiscUtils.FindAncestor(Of UserControl)(button)
            If (url Is Nothing OrElse url = "") AndAlso holder IsNot Nothing Then url = holder.Attributes("RedirectUrl")
            Dim name As String = ActionName(button)
            ' A custom event (CommandName) goes to the SenderButton_ApplicationEvent handler of the page or a control holding the button.
            Dim cmd As String = CType(button, System.Web.UI.WebControls.IButtonControl).CommandName
            If cmd IsNot Nothing AndAlso cmd <> "" Then
                Dim c As Control = button
                While c IsNot Nothing
                    Dim m As System.Reflection.MethodInfo = c.GetType().GetMethod("SenderButton_ApplicationEvent", System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic)
                    If m IsNot Nothing Then
                        m.Invoke(c, New Object() {New ApplicationEventArgs(cmd, button)})
                        Return
                    End If
                    c = c.Parent
                End While
            End If
            Dim tc As TableControl = MiscUtils.FindAncestor(Of TableControl)(button)
            Dim sorter As FieldSortControl = MiscUtils.FindAncestor(Of FieldSortControl)(button)
            Dim pager As PagingControl = MiscUtils.FindAncestor(Of PagingControl)(button)
            Dim row As RecordControl = MiscUtils.FindAncestor(Of RecordControl)(button)
            If tc IsNot Nothing AndAlso row IsNot Nothing AndAlso Not tc.OwnsRow(row) Then row = Nothing
            If sorter IsNot Nothing AndAlso tc IsNot Nothing Then
                tc.ToggleSort(sorter.ColumnName)
            ElseIf pager IsNot Nothing AndAlso tc IsNot Nothing Then
                tc.Paging(pager.Role)
            ElseIf Ends(name, "PageSizeButton") AndAlso tc IsNot Nothing Then
                tc.Paging("PageSize")
            ElseIf Ends(name, "SaveButton") Then
                If tc IsNot Nothing Then
                    tc.SaveRows()
                Else
                    ButtonActions.SavePage(page)
                End If
            ElseIf Ends(name, "CancelButton", "OKButton") Then
                page.GoBack()
            ElseIf Ends(name, "AddButton") AndAlso tc IsNot Nothing Then
                tc.AddRow()
            ElseIf Ends(name, "DeleteButton") AndAlso tc IsNot Nothing Then
                tc.DeleteSelected()
            ElseIf Ends(name, "ExportButton") AndAlso tc IsNot Nothing Then
                tc.Export()
            ElseIf Ends(name, "SearchButton", "FilterButton") AndAlso tc IsNot Nothing Then
                tc.Requery()
            ElseIf url IsNot Nothing AndAlso url <> "" Then
                Dim key As String = ""
                If row IsNot Nothing AndAlso tc IsNot Nothing Then
                    key = tc.KeyOfRow(row)
                ElseIf tc IsNot Nothing AndAlso Ends(name, "EditButton", "ViewButton") Then
                    Dim sel As RecordControl = CType(tc.GetSelectedRecordComponent(), RecordControl)
                    If sel Is Nothing Then
                        page.ShowError("Select a record first.")
                        Return
                    End If
                    key = tc.KeyOfRow(sel)
                ElseIf tc IsNot Nothing Then
                    key = tc.ParentKey()
                End If
                page.Response.Redirect(String.Format(url, HttpUtility.UrlEncode(key)), False)
                HttpContext.Current.ApplicationInstance.CompleteRequest()
            End If
        End Sub

        ''' <summary>Validates the page, saves its record controls and their child tables in one transaction, then goes
        ''' back; a save the database refuses stores nothing and keeps the page as typed.</summary>
        Sub SavePage(ByVal page As BasePage)
            page.Validate()
            If Not page.IsValid Then Return
            Using save As New BaseClasses.Data.SqlProvider.SaveTransaction()
                Try
                    For Each rc As RecordControl In MiscUtils.FindAll(Of RecordControl)(page, True)
                        rc.SaveData()
                    Next
                    For Each tc As TableControl In MiscUtils.FindAll(Of TableControl)(page, False)
                        If tc.IsEditable Then tc.WriteRows()
                    Next
                    save.Commit()
                Catch ex As Exception When TypeOf ex Is FormatException OrElse TypeOf ex Is Mono.Data.Sqlite.SqliteException OrElse TypeOf ex Is ArgumentException
                    page.ShowError(ex.Message)
                    Return
                End Try
            End Using
            page.GoBack()
        End Sub
    End Module
#End Region

#Region "Field controls"
    Public Class FieldValueTextBox
        Inherits System.Web.UI.WebControls.TextBox
        Implements IFieldControl

        Private _column As String

        Public Property Column() As String Implements IFieldControl.Column
            Get
                Return _column
            End Get
            Set(ByVal value As String)
                _column = value
            End Set
        End Property

        Private Sub BindValue(ByVal rec As BaseRecord, ByVal col As BaseColumn) Implements IFieldControl.BindValue
            Text = If(rec Is Nothing, "", rec.GetString(col))
            If col.MaxLength > 0 AndAlso TextMode <> System.Web.UI.WebControls.TextBoxMode.MultiLine Then MaxLength = col.MaxLength
        End Sub

        ''' <summary>A password box is never filled from the record, so one left empty keeps the stored password.</summary>
        Private Sub ReadValue(ByVal rec As BaseRecord, ByVal col As BaseColumn) Implements IFieldControl.ReadValue
            If TextMode = System.Web.UI.WebControls.TextBoxMode.Password AndAlso Text = "" Then Return
            rec.SetString(Text, col)
        End Sub
    End Class

    Public Class FieldValueLiteral
        Inherits System.Web.UI.WebControls.Literal
        Implements IFieldControl

        Private _column As String

        Public Property Column() As String Implements IFieldControl.Column
            Get
                Return _column
            End Get
            Set(ByVal value As String)
                _column = value
            End Set
        End Property

        Private Sub BindValue(ByVal rec As BaseRecord, ByVal col As BaseColumn) Implements IFieldControl.BindValue
            Text = If(rec Is Nothing, "", HttpUtility.HtmlEncode(FieldHelper.DisplayText(col, rec.GetValue(col))))
        End Sub

        Private Sub ReadValue(ByVal rec As BaseRecord, ByVal col As BaseColumn) Implements IFieldControl.ReadValue
        End Sub
    End Class

    Public Class FieldValueLabel
        Inherits System.Web.UI.WebControls.Label
        Implements IFieldControl

        Private _column As String

        Public Property Column() As String Implements IFieldControl.Column
            Get
                Return _column
            End Get
            Set(ByVal value As String)
                _column = value
            End Set
        End Property

        Private Sub BindValue(ByVal rec As BaseRecord, ByVal col As BaseColumn) Implements IFieldControl.BindValue
            Text = If(rec Is Nothing, "", HttpUtility.HtmlEncode(FieldHelper.DisplayText(col, rec.GetValue(col))))
        End Sub

        Private Sub ReadValue(ByVal rec As BaseRecord, ByVal col As BaseColumn) Implements IFieldControl.ReadValue
        End Sub
    End Class

    ''' <summary>A drop-down of the column's choices: the foreign key's rows shown by their display column, else the values in use.</summary>
    Public Class FieldValueDropDown
        Inherits System.Web.UI.WebControls.DropDownList
        Implements IFieldControl

        Private _column As String

        Public Property Column() As String Implements IFieldControl.Column
            Get
                Return _column
            End Get
            Set(ByVal value As String)
                _column = value
            End Set
        End Property

        Public ReadOnly Property DropDownList() As System.Web.UI.WebControls.DropDownList
            Get
                Return Me
            End Get
        End Property


        Private Sub BindValue(ByVal rec As BaseRecord, ByVal col As BaseColumn) Implements IFieldControl.BindValue
            Dim fixedItems As Integer = Items.Count
            If fixedItems = 0 Then Items.Add(New System.Web.UI.WebControls.ListItem("", ""))
            Dim owner As RecordControl = MiscUtils.FindAncestor(Of RecordControl)(Me)
            For Each li As System.Web.UI.WebControls.ListItem In ChoicesFor(owner.GetTableObject(), col)
                If Items.FindByValue(li.Value) Is Nothing Then Items.Add(li)
            Next
            Dim v As String = If(rec Is Nothing, "", rec.GetString(col))
            If v <> "" AndAlso Items.FindByValue(v) Is Nothing Then Items.Add(New System.Web.UI.WebControls.ListItem(v, v))
            ClearSelection()
            If Items.FindByValue(v) IsNot Nothing Then Items.FindByValue(v).Selected = True
        End Sub

        Private Sub ReadValue(ByVal rec As BaseRecord, ByVal col As BaseColumn) Implements IFieldControl.ReadValue
            rec.SetString(SelectedValue, col)
        End Sub

        ''' <summary>The choices for a column: the foreign key's rows, else the distinct values stored in the column.</summary>
        Friend Shared Function ChoicesFor(ByVal table As BaseTable, ByVal col As BaseColumn) As List(Of System.Web.UI.WebControls.ListItem)
            Dim result As New List(Of System.Web.UI.WebControls.ListItem)
            Dim seen As New HashSet(Of String)
            Dim source As BaseTable = table
            Dim valueCol As BaseColumn = col
            Dim textCol As BaseColumn = col
            If col.FKTable IsNot Nothing AndAlso col.FKTable <> "" Then
                Try
                    source = BaseTable.CreateInstance(col.FKTable)
                    valueCol = source.TableDefinition.ColumnList.GetByAnyName(col.FKColumn)
                    textCol = source.TableDefinition.ColumnList.GetByAnyName(If(col.FKDisplayColumn, ""))
                    If textCol Is Nothing Then textCol = valueCol
                Catch ex As TypeLoadException
                    source = table : valueCol = col : textCol = col
                End Try
            End If
            If source Is Nothing OrElse valueCol Is Nothing Then Return result
            Dim order As New SqlBuilderSortOrder()
            order.Add(textCol, True)
            For Each r As BaseRecord In source.GetRecordList(Nothing, order, BaseTable.MIN_PAGE_NUMBER, 500)
                Dim v As String = r.GetString(valueCol)
                If v = "" OrElse seen.Contains(v) Then Continue For
                seen.Add(v)
                result.Add(New System.Web.UI.WebControls.ListItem(r.GetString(textCol), v))
            Next
            Return result
        End Function
    End Class

    ''' <summary>A check box; it always posts a true or false state.</summary>
    Public Class FieldValueCheckBox
        Inherits System.Web.UI.WebControls.CheckBox
        Implements IFieldControl

        Private _column As String

        Public Property Column() As String Implements IFieldControl.Column
            Get
                Return _column
            End Get
            Set(ByVal value As String)
                _column = value
            End Set
        End Property

        Private Sub BindValue(ByVal rec As BaseRecord, ByVal col As BaseColumn) Implements IFieldControl.BindValue
            Checked = rec IsNot Nothing AndAlso rec.GetValue(col).ToBoolean()
        End Sub

        Private Sub ReadValue(ByVal rec As BaseRecord, ByVal col As BaseColumn) Implements IFieldControl.ReadValue
            rec.SetValue(New ColumnValue(Checked), col)
        End Sub
    End Class

    ''' <summary>Shows an image column inline.</summary>
    Public Class FieldValueImage
        Inherits System.Web.UI.WebControls.Image
        Implements IFieldControl

        Private _column As String

        Public Property Column() As String Implements IFieldControl.Column
            Get
                Return _column
            End Get
            Set(ByVal value As String)
                _column = value
            End Set
        End Property

        Private Sub BindValue(ByVal rec As BaseRecord, ByVal col As BaseColumn) Implements IFieldControl.BindValue
            Dim b As Byte() = If(rec Is Nothing, Nothing, rec.GetValue(col).ToBinary())
            Visible = b IsNot Nothing AndAlso b.Length > 0
            If Visible Then ImageUrl = "data:image;base64," & Convert.ToBase64String(b)
        End Sub

        Private Sub ReadValue(ByVal rec As BaseRecord, ByVal col As BaseColumn) Implements IFieldControl.ReadValue
        End Sub
    End Class

    ''' <summary>Uploads a file into an image column; with no file chosen the stored value stays.</summary>
    Public Class FieldValueFileUpload
        Inherits System.Web.UI.WebControls.FileUpload
        Implements IFieldControl

        Private _column As String

        Public Property Column() As String Implements IFieldControl.Column
            Get
                Return _column
            End Get
            Set(ByVal value As String)
                _column = value
            End Set
        End Property

        Private Sub BindValue(ByVal rec As BaseRecord, ByVal col As BaseColumn) Implements IFieldControl.BindValue
        End Sub

        Private Sub ReadValue(ByVal rec As BaseRecord, ByVal col As BaseColumn) Implements IFieldControl.ReadValue
            If HasFile Then rec.SetValue(New ColumnValue(FileBytes), col)
        End Sub

        Protected Overrides Sub OnPreRender(ByVal e As EventArgs)
            MyBase.OnPreRender(e)
            If Page IsNot Nothing AndAlso Page.Form IsNot Nothing Then Page.Form.Enctype = "multipart/form-data"
        End Sub
    End Class

    ''' <summary>Shows the sum of a column over the table's page, or over all its matching rows (Total="Grand").</summary>
    Public Class TableControlFieldSumLabel
        Inherits System.Web.UI.WebControls.Label

        Private _column As String
        Private _total As String

        Public Property Column() As String
            Get
                Return _column
            End Get
            Set(ByVal value As String)
                _column = value
            End Set
        End Property

        Public Property Total() As String
            Get
                Return _total
            End Get
            Set(ByVal value As String)
                _total = value
            End Set
        End Property
    End Class

    ''' <summary>Marks a row; the table control uses it to tell which row is selected. The rows of one table share one
    ''' group, so that one row at a time is selected: each posts its own ID under the table's name.</summary>
    Public Class TableControlRadioButton
        Inherits System.Web.UI.WebControls.RadioButton
        Implements IPostBackDataHandler

        Private ReadOnly Property Group() As String
            Get
                Dim tc As TableControl = MiscUtils.FindAncestor(Of TableControl)(Me)
                Return If(tc Is Nothing, UniqueID, tc.UniqueID & "$RowSelection")
            End Get
        End Property

        Protected Overrides Sub OnPreRender(ByVal e As EventArgs)
            MyBase.OnPreRender(e)
            ' The rendered input is named after the table's group, not after this control's
            ' UniqueID, so ASP.NET would not find a posted key for it. RegisterRequiresPostBack
            ' makes LoadPostData run on every postback anyway.
            If Page IsNot Nothing Then Page.RegisterRequiresPostBack(Me)
        End Sub

        Protected Overrides Sub Render(ByVal writer As HtmlTextWriter)
            ' In this stub the input tag is written by hand, unlike the ASP.NET RadioButton, which
            ' renders a label for Text plus style attributes and takes its name from GroupName
            ' inside its naming container. Here the name is the table's UniqueID plus
            ' "$RowSelection". Radio buttons in different rows therefore share one group.
            writer.Write("<input type=""radio"" id=""" & ClientID & """ name=""" & Group & """ value=""" & UniqueID & """" & If(Checked, " checked=""checked""", "") & " />")
        End Sub

        Private Function LoadPostData(ByVal postDataKey As String, ByVal postCollection As System.Collections.Specialized.NameValueCollection) As Boolean Implements IPostBackDataHandler.LoadPostData
            ' The checked state comes from whether the group's posted value equals this control's
            ' UniqueID. Returning False means RaisePostDataChangedEvent is never called. So this
            ' stub raises no CheckedChanged, unlike the ASP.NET RadioButton, which raises it when
            ' the state changes.
            Checked = postCollection(Group) = UniqueID
            Return False
        End Function

        Private Sub RaisePostDataChangedEvent() Implements IPostBackDataHandler.RaisePostDataChangedEvent
        End Sub
    End Class
#End Region

#Region "Validators"
    Public Class RequiredFieldValidator
        Inherits System.Web.UI.WebControls.RequiredFieldValidator

        Public Sub New()
            ' In this stub client script is off, where ASP.NET validators default
            ' EnableClientScript to true. The check runs only on the server when the page
            ' validates.
            EnableClientScript = False
        End Sub
    End Class

    Public Class CustomValidator
        Inherits System.Web.UI.WebControls.CustomValidator

        Public Sub New()
            ' As with RequiredFieldValidator, this stub disables client script, which ASP.NET
            ' enables by default, so this validator runs only on the server.
            EnableClientScript = False
        End Sub
    End Class

    Public Class RecordControlCustomValidator
        Inherits CustomValidator
    End Class

    ''' <summary>The text may be no longer than the column's length.</summary>
    Public Class TextBoxMaxLengthValidator
        Inherits System.Web.UI.WebControls.BaseValidator

        Public Sub New()
            ' This stub disables client script, which ASP.NET enables by default. EvaluateIsValid
            ' below is the only check, and it runs on the server.
            EnableClientScript = False
        End Sub

        Protected Overrides Function EvaluateIsValid() As Boolean
            Dim ctl As Control = NamingContainer.FindControl(ControlToValidate)
            Dim col As BaseColumn = FieldHelper.ColumnOf(ctl, TryCast(ctl, FieldValueTextBox)?.Column)
            Dim text As String = GetControlValidationValue(ControlToValidate)
            If col Is Nothing OrElse col.MaxLength = 0 OrElse text Is Nothing Then Return True
            Return text.Length <= col.MaxLength
        End Function
    End Class

    ''' <summary>The text must convert to the column's type.</summary>
    Public Class FieldValueValidator
        Inherits System.Web.UI.WebControls.BaseValidator

        Public Sub New()
            ' This stub disables client script, which ASP.NET enables by default. The type check
            ' in EvaluateIsValid runs only on the server.
            EnableClientScript = False
        End Sub

        Protected Overrides Function EvaluateIsValid() As Boolean
            Dim ctl As Control = NamingContainer.FindControl(ControlToValidate)
            Dim field As IFieldControl = TryCast(ctl, IFieldControl)
            Dim col As BaseColumn = FieldHelper.ColumnOf(ctl, If(field Is Nothing, Nothing, field.Column))
            If col Is Nothing OrElse TypeOf ctl Is System.Web.UI.WebControls.FileUpload Then Return True
            Try
                col.Parse(GetControlValidationValue(ControlToValidate))
                Return True
            Catch ex As FormatException
                Return False
            End Try
        End Function
    End Class

    ''' <summary>The text, when given, must be a whole number of at least 1.</summary>
    Public Class NumberValidator
        Inherits System.Web.UI.WebControls.BaseValidator

        Public Sub New()
            ' This stub disables client script, which ASP.NET enables by default. The whole-number
            ' check runs only on the server.
            EnableClientScript = False
        End Sub

        Protected Overrides Function EvaluateIsValid() As Boolean
            Dim text As String = GetControlValidationValue(ControlToValidate)
            Dim n As Integer
            Return text Is Nothing OrElse text.Trim() = "" OrElse (Integer.TryParse(text.Trim(), n) AndAlso n >= 1)
        End Function
    End Class
#End Region

#Region "Table parts"
    ''' <summary>A column header that toggles the table's sort on its column; it holds the LinkButton that posts the request.</summary>
    Public Class FieldSortControl
        Inherits Control

        Private _column As String

        Public Property Column() As String
            Get
                Return _column
            End Get
            Set(ByVal value As String)
                _column = value
            End Set
        End Property

        Friend ReadOnly Property ColumnName() As String
            Get
                If _column IsNot Nothing AndAlso _column <> "" Then Return _column
                Return ID.Replace("Label", "").TrimEnd("0123456789".ToCharArray())
            End Get
        End Property
    End Class

    ''' <summary>A filter on a column: the choice in its DropDownList limits the table's rows.</summary>
    Public Class FieldValueFilterControl
        Inherits Control

        Private _column As String

        Public Property Column() As String
            Get
                Return _column
            End Get
            Set(ByVal value As String)
                _column = value
            End Set
        End Property

        Friend ReadOnly Property ColumnName() As String
            Get
                If _column IsNot Nothing AndAlso _column <> "" Then Return _column
                Return ID.Replace("Filter", "").TrimEnd("0123456789".ToCharArray())
            End Get
        End Property

        Friend ReadOnly Property List() As System.Web.UI.WebControls.DropDownList
            Get
                Return MiscUtils.FindAll(Of System.Web.UI.WebControls.DropDownList)(Me, False).FirstOrDefault()
            End Get
        End Property

        Friend ReadOnly Property Box() As System.Web.UI.WebControls.TextBox
            Get
                Return MiscUtils.FindAll(Of System.Web.UI.WebControls.TextBox)(Me, False).FirstOrDefault()
            End Get
        End Property
    End Class

    ''' <summary>A filter on a date column: the rows of the date in its text box (or drop-down).</summary>
    Public Class DateFieldValueFilterControl
        Inherits FieldValueFilterControl
    End Class

    ''' <summary>Sends a search over the table's text columns when the page is submitted.</summary>
    Public Class SearchTextControl
        Inherits Control
        Implements IEventProducer

        Private _column As String
        Private _startsWith As Boolean

        ''' <summary>The one column to search (?Name reads the URL parameter); all text columns when not set.</summary>
        Public Property Column() As String
            Get
                Return _column
            End Get
            Set(ByVal value As String)
                _column = value
            End Set
        End Property

        ''' <summary>Match the start of the text rather than any part of it.</summary>
        Public Property StartsWith() As Boolean
            Get
                Return _startsWith
            End Get
            Set(ByVal value As Boolean)
                _startsWith = value
            End Set
        End Property

        Friend ReadOnly Property Box() As System.Web.UI.WebControls.TextBox
            Get
                Return MiscUtils.FindAll(Of System.Web.UI.WebControls.TextBox)(Me, False).FirstOrDefault()
            End Get
        End Property
    End Class

    ''' <summary>One element of a table's paging, by the end of its ID: FirstPage, PreviousPage, NextPage, LastPage,
    ''' CurrentPage, TotalPages, PageSize or TotalItems.</summary>
    Public Class PagingControl
        Inherits Control

        Friend ReadOnly Property Role() As String
            Get
                For Each r As String In New String() {"FirstPage", "PreviousPage", "NextPage", "LastPage", "CurrentPage", "TotalPages", "PageSize", "TotalItems"}
                    If ID IsNot Nothing AndAlso ID.EndsWith(r, StringComparison.OrdinalIgnoreCase) Then Return r
                Next
                Return ""
            End Get
        End Property
    End Class
#End Region

End Namespace
