' Stand-in for the outside runtime library BaseClasses: record and table controls. A record control shows or edits
' one record of its table (the markup's Table setting); a table control repeats a row record control per record.
Imports System.ComponentModel
Imports System.Web
Imports System.Web.UI
Imports BaseClasses.Data
Imports BaseClasses.Utils

Namespace BaseClasses.Web.UI.WebControls

    ''' <summary>
    ''' RecordControl loads its record lazily. A row inside a TableControl's repeater asks the table
    ''' for the record bound to its row index. A standalone control instead queries its table with
    ''' any PreRunQuery filter plus the Key query-string value, or creates a new record when neither
    ''' gives a condition. TableControl builds a compound filter from the parent-record link, the
    ''' filter controls and the search boxes, then queries one page of records. It keeps the row
    ''' keys, page index, total, sort and a filter signature in ViewState, so a postback can refetch
    ''' each row by its key. Paging, sorting, a changed filter, a save, or a delete with no unsaved
    ''' rows set a dirty flag, and OnPreRender rebinds the rows before filling the paging and sum
    ''' labels. AddRow, and a delete while unsaved rows remain, rebind from the records read out of
    ''' the typed fields instead of querying.
    ''' </summary>
    Public Class RecordControl
        Inherits Control
        Implements IRecordComponent

        ''' <summary>Raised before the control queries its record; handlers may add to GetDataReader().GetFilter().</summary>
        Public Event PreRunQuery As CancelEventHandler

        Private _table As String
        Private ReadOnly _reader As New DataReader()
        Private _record As BaseRecord
        Private _loaded As Boolean

        ''' <summary>The table class whose records this control shows, e.g. SeldeTia.Business.IssueTable.</summary>
        Public Property Table() As String
            Get
                Return _table
            End Get
            Set(ByVal value As String)
                _table = value
            End Set
        End Property

        Protected Function GetDataReader() As DataReader
            Return _reader
        End Function

        Public Function FindControlRecursively(ByVal id As String) As Control
            Return MiscUtils.FindControlRecursively(Me, id)
        End Function

        Public Function FindControlRecursively(ByVal root As Control, ByVal id As String) As Control
            Return MiscUtils.FindControlRecursively(root, id)
        End Function

        Friend Function GetTableObject() As BaseTable
            Dim tc As TableControl = MiscUtils.FindAncestor(Of TableControl)(Me)
            If (_table Is Nothing OrElse _table = "") AndAlso tc IsNot Nothing Then Return tc.GetTableObject()
            Dim p As BasePage = TryCast(Page, BasePage)
            If p IsNot Nothing Then Return p.GetTable(Me)
            If _table Is Nothing OrElse _table = "" Then Return Nothing
            Return BaseTable.CreateInstance(_table)
        End Function

        ''' <summary>The record this control is bound to, or Nothing; a row with no record gives Nothing.</summary>
        Public Function GetRecordData(ByVal readWrite As Boolean) As IRecord Implements IRecordSource.GetRecordData
            If Not _loaded Then
                _loaded = True
                _record = LoadRecord()
            End If
            Return _record
        End Function

        Private Function LoadRecord() As BaseRecord
            Dim tc As TableControl = MiscUtils.FindAncestor(Of TableControl)(Me)
            If tc IsNot Nothing AndAlso tc.OwnsRow(Me) Then Return tc.RecordOfRow(Me)
            Dim t As BaseTable = GetTableObject()
            If t Is Nothing Then Return Nothing
            Dim e As New CancelEventArgs()
            RaiseEvent PreRunQuery(Me, e)
            If e.Cancel Then Return Nothing
            Dim filter As New CompoundFilter()
            filter.AddFilter(_reader.GetFilter())
            Dim key As String = Page.Request.QueryString("Key")
            If key IsNot Nothing AndAlso key <> "" Then
                filter.AddFilter(t.KeyFilter(PrimaryKey.GetPrimaryKeyFromString(key).Resolve(t.TableDefinition.KeyColumns)))
            ElseIf filter.GetSql(New List(Of Object)) = "" Then
                ' No key and no condition: an add page's new record.
                If TypeOf t Is PrimaryKeyTable Then Return CType(t, PrimaryKeyTable).CreateRecord()
                Return Nothing
            End If
            Dim list As ArrayList = t.GetRecordList(filter, Nothing, BaseTable.MIN_PAGE_NUMBER, BaseTable.MIN_BATCH_SIZE)
            If list.Count = 0 Then Return Nothing
            Return CType(list(0), BaseRecord)
        End Function

        Friend Function Fields() As List(Of Control)
            Return MiscUtils.FindAll(Of Control)(Me, True).Where(Function(c) TypeOf c Is IFieldControl).ToList()
        End Function

        Protected Overrides Sub OnDataBinding(ByVal e As EventArgs)
            MyBase.OnDataBinding(e)
            _loaded = False
            Dim rec As BaseRecord = CType(GetRecordData(False), BaseRecord)
            Dim t As BaseTable = GetTableObject()
            If t Is Nothing Then Return
            For Each c As Control In Fields()
                Dim f As IFieldControl = CType(c, IFieldControl)
                Dim col As BaseColumn = FieldHelper.FindColumn(t.TableDefinition, FieldHelper.Setting(c, f.Column), c.ID)
                If col IsNot Nothing Then f.BindValue(rec, col)
            Next
        End Sub

        ''' <summary>Writes the posted field values into the record and saves it.</summary>
        Friend Sub SaveData()
            Dim rec As BaseRecord = CType(GetRecordData(True), BaseRecord)
            If rec Is Nothing Then Return
            ReadFields(rec)
            rec.Save()
        End Sub

        ''' <summary>Writes the posted field values into the record; True when any field holds a value.</summary>
        Friend Function ReadFields(ByVal rec As BaseRecord) As Boolean
            Dim anyInput As Boolean = False
            For Each c As Control In Fields()
                Dim f As IFieldControl = CType(c, IFieldControl)
                Dim col As BaseColumn = FieldHelper.FindColumn(rec.Table.TableDefinition, FieldHelper.Setting(c, f.Column), c.ID)
                If col Is Nothing OrElse col.IsIdentity Then Continue For
                f.ReadValue(rec, col)
                If Not rec.GetValue(col).IsNull Then anyInput = True
            Next
            Return anyInput
        End Function
    End Class

    ''' <summary>A list of records: one row record control per record, with paging, sorting, filters and search.
    ''' Inside a record control (or naming one by ParentRecordControl) it lists that record's child rows.</summary>
    Public Class TableControl
        Inherits Control
        Implements IEventConsumer, INamingContainer

        Private _table As String
        Private _pageSize As Integer = 10
        Private _parentControl As String
        Private _parentColumn As String
        Private _dirty As Boolean
        Private ReadOnly _rowRecords As New Dictionary(Of Integer, BaseRecord)

        Public Property Table() As String
            Get
                Return _table
            End Get
            Set(ByVal value As String)
                _table = value
            End Set
        End Property

        Public Property PageSize() As Integer
            Get
                Dim v As Object = ViewState("PageSize")
                Return If(v Is Nothing, _pageSize, CInt(v))
            End Get
            Set(ByVal value As Integer)
                _pageSize = value
            End Set
        End Property

        ''' <summary>The ID of the record control whose record this table's rows belong to.</summary>
        Public Property ParentRecordControl() As String
            Get
                Return _parentControl
            End Get
            Set(ByVal value As String)
                _parentControl = value
            End Set
        End Property

        ''' <summary>The column of this table that refers to the parent record (found from the foreign keys when not set).</summary>
        Public Property ParentColumn() As String
            Get
                Return _parentColumn
            End Get
            Set(ByVal value As String)
                _parentColumn = value
            End Set
        End Property

        Private Property PageIndex() As Integer
            Get
                Dim v As Object = ViewState("PageIndex")
                Return If(v Is Nothing, 0, CInt(v))
            End Get
            Set(ByVal value As Integer)
                ViewState("PageIndex") = value
            End Set
        End Property

        Private Property Keys() As List(Of String)
            Get
                Dim v As List(Of String) = TryCast(ViewState("Keys"), List(Of String))
                If v Is Nothing Then v = New List(Of String)
                Return v
            End Get
            Set(ByVal value As List(Of String))
                ViewState("Keys") = value
            End Set
        End Property

        Public Function FindControlRecursively(ByVal id As String) As Control
            Return MiscUtils.FindControlRecursively(Me, id)
        End Function

        Public Function FindControlRecursively(ByVal root As Control, ByVal id As String) As Control
            Return MiscUtils.FindControlRecursively(root, id)
        End Function

        ''' <summary>The table its Table setting names, else the one its page gives.</summary>
        Friend Function GetTableObject() As BaseTable
            If _table IsNot Nothing AndAlso _table <> "" Then Return BaseTable.CreateInstance(_table)
            Dim p As BasePage = TryCast(Page, BasePage)
            If p Is Nothing Then Return Nothing
            Return p.GetTable(Nothing)
        End Function

        Private ReadOnly Property Repeater() As System.Web.UI.WebControls.Repeater
            Get
                Return MiscUtils.FindAll(Of System.Web.UI.WebControls.Repeater)(Me, True).FirstOrDefault()
            End Get
        End Property

        ''' <summary>The row record controls, in order.</summary>
        Friend Function Rows() As List(Of RecordControl)
            Dim r As New List(Of RecordControl)
            If Repeater Is Nothing Then Return r
            For Each item As System.Web.UI.WebControls.RepeaterItem In Repeater.Items
                Dim rc As RecordControl = MiscUtils.FindAll(Of RecordControl)(item, True).FirstOrDefault()
                If rc IsNot Nothing Then r.Add(rc)
            Next
            Return r
        End Function

        Friend Function OwnsRow(ByVal rc As RecordControl) As Boolean
            Return MiscUtils.FindAncestor(Of TableControl)(rc) Is Me AndAlso MiscUtils.FindAncestor(Of System.Web.UI.WebControls.RepeaterItem)(rc) IsNot Nothing
        End Function

        Private Function RowIndex(ByVal rc As RecordControl) As Integer
            Dim item As System.Web.UI.WebControls.RepeaterItem = MiscUtils.FindAncestor(Of System.Web.UI.WebControls.RepeaterItem)(rc)
            Return If(item Is Nothing, -1, item.ItemIndex)
        End Function

        Friend Function KeyOfRow(ByVal rc As RecordControl) As String
            Dim i As Integer = RowIndex(rc)
            Dim rowKeys As List(Of String) = Keys
            If i < 0 OrElse i >= rowKeys.Count Then Return ""
            Return rowKeys(i)
        End Function

        ''' <summary>A row's record: the one bound in this request, else fetched by the row's key, else a new one.</summary>
        Friend Function RecordOfRow(ByVal rc As RecordControl) As BaseRecord
            Dim i As Integer = RowIndex(rc)
            If _rowRecords.ContainsKey(i) Then Return _rowRecords(i)
            Dim key As String = KeyOfRow(rc)
            Dim t As BaseTable = GetTableObject()
            Dim rec As BaseRecord = Nothing
            If key <> "" AndAlso TypeOf t Is PrimaryKeyTable Then rec = CType(t, PrimaryKeyTable).GetRecordData(key, True)
            If rec Is Nothing AndAlso key = "" AndAlso TypeOf t Is PrimaryKeyTable Then rec = CType(t, PrimaryKeyTable).CreateRecord()
            _rowRecords(i) = rec
            Return rec
        End Function

        ''' <summary>The first selected row, or Nothing when no row is selected.</summary>
        Public Function GetSelectedRecordComponent() As IRecordComponent
            Return SelectedRows().FirstOrDefault()
        End Function

        Private Function SelectedRows() As List(Of RecordControl)
            Dim list As New List(Of RecordControl)
            For Each rc As RecordControl In Rows()
                If MiscUtils.FindAll(Of TableControlRadioButton)(rc, True).Any(Function(rb) rb.Checked) Then list.Add(rc)
            Next
            Return list
        End Function

        ''' <summary>True when the rows hold input fields, so Save writes them.</summary>
        Friend ReadOnly Property IsEditable() As Boolean
            Get
                For Each rc As RecordControl In Rows()
                    For Each c As Control In rc.Fields()
                        If TypeOf c Is FieldValueTextBox OrElse TypeOf c Is FieldValueDropDown OrElse TypeOf c Is FieldValueCheckBox OrElse TypeOf c Is FieldValueFileUpload Then Return True
                    Next
                Next
                Return False
            End Get
        End Property

        ''' <summary>The record control of the parent record, or Nothing for a top-level list.</summary>
        Private Function ParentControl() As RecordControl
            If _parentControl IsNot Nothing AndAlso _parentControl <> "" Then Return TryCast(MiscUtils.FindControlRecursively(Page, _parentControl), RecordControl)
            Return MiscUtils.FindAncestor(Of RecordControl)(Me)
        End Function

        ''' <summary>The key of the parent record, or "" for a top-level list or a parent not yet saved.</summary>
        Friend Function ParentKey() As String
            Dim parent As RecordControl = ParentControl()
            If parent Is Nothing Then Return ""
            Dim prec As BaseRecord = CType(parent.GetRecordData(False), BaseRecord)
            If prec Is Nothing OrElse prec.IsNew Then Return ""
            Return prec.GetID().ToString()
        End Function

        ''' <summary>The child column and the parent column it refers to.</summary>
        Private Function ParentLink(ByVal parent As RecordControl, ByRef parentCol As BaseColumn) As BaseColumn
            Dim t As BaseTable = GetTableObject()
            Dim pt As BaseTable = parent.GetTableObject()
            If t Is Nothing OrElse pt Is Nothing Then Return Nothing
            Dim parentType As String = pt.GetType().FullName
            For Each c As BaseColumn In t.TableDefinition.ColumnList
                Dim named As Boolean = _parentColumn IsNot Nothing AndAlso _parentColumn <> "" AndAlso String.Equals(c.Name, _parentColumn, StringComparison.OrdinalIgnoreCase)
                Dim fkMatch As Boolean = c.FKTable IsNot Nothing AndAlso c.FKTable.Split(","c)(0).Trim() = parentType
                If named OrElse ((_parentColumn Is Nothing OrElse _parentColumn = "") AndAlso fkMatch) Then
                    Dim target As String = If(c.FKColumn IsNot Nothing AndAlso c.FKColumn <> "" AndAlso fkMatch, c.FKColumn, c.Name)
                    parentCol = pt.TableDefinition.ColumnList.GetByAnyName(target)
                    If parentCol Is Nothing AndAlso pt.TableDefinition.KeyColumns.Count > 0 Then parentCol = pt.TableDefinition.KeyColumns(0)
                    Return c
                End If
            Next
            Return Nothing
        End Function

        ''' <summary>The table's current filter: the parent record, the filter controls and the search text.</summary>
        Friend Function CurrentFilter() As BaseFilter
            Dim t As BaseTable = GetTableObject()
            Dim f As New CompoundFilter()
            Dim parent As RecordControl = ParentControl()
            If parent IsNot Nothing Then
                Dim parentCol As BaseColumn = Nothing
                Dim childCol As BaseColumn = ParentLink(parent, parentCol)
                If childCol IsNot Nothing Then
                    Dim prec As BaseRecord = CType(parent.GetRecordData(False), BaseRecord)
                    If prec Is Nothing OrElse prec.IsNew Then
                        f.AddFilter(New SqlFilter("1 = 0"))
                    Else
                        f.AddFilter(New ColumnValueFilter(childCol, prec.GetValue(parentCol).Value, BaseFilter.ComparisonOperator.EqualsTo))
                    End If
                End If
            End If
            For Each fc As FieldValueFilterControl In MiscUtils.FindAll(Of FieldValueFilterControl)(Me, True)
                Dim col As BaseColumn = t.TableDefinition.ColumnList.GetByAnyName(fc.ColumnName)
                If col Is Nothing Then Continue For
                Dim v As String = ""
                If fc.List IsNot Nothing Then v = fc.List.SelectedValue
                If v = "" AndAlso fc.Box IsNot Nothing Then v = fc.Box.Text.Trim()
                If v = "" Then Continue For
                If TypeOf col Is DateColumn Then
                    Dim d As DateTime = CType(col.Parse(v), DateTime).Date
                    f.AddFilter(New ColumnValueFilter(col, d, BaseFilter.ComparisonOperator.GreaterThanOrEqual))
                    f.AddFilter(New ColumnValueFilter(col, d.AddDays(1), BaseFilter.ComparisonOperator.LessThan))
                Else
                    f.AddFilter(New ColumnValueFilter(col, col.Parse(v), BaseFilter.ComparisonOperator.EqualsTo))
                End If
            Next
            For Each st As SearchTextControl In MiscUtils.FindAll(Of SearchTextControl)(Me, True)
                If st.Box Is Nothing OrElse st.Box.Text.Trim() = "" Then Continue For
                Dim any As New CompoundFilter(CompoundFilter.CompoundingOperators.Or, Nothing)
                Dim op As BaseFilter.ComparisonOperator = If(st.StartsWith, BaseFilter.ComparisonOperator.StartsWith, BaseFilter.ComparisonOperator.Contains)
                Dim only As BaseColumn = FieldHelper.FindColumn(t.TableDefinition, FieldHelper.Setting(st, st.Column), Nothing)
                For Each col As BaseColumn In t.TableDefinition.ColumnList
                    If (only Is Nothing AndAlso TypeOf col Is StringColumn) OrElse col Is only Then any.AddFilter(New ColumnValueFilter(col, st.Box.Text.Trim(), op))
                Next
                f.AddFilter(any)
            Next
            Return f
        End Function

        Private Function CurrentSort() As SqlBuilderSortOrder
            Dim name As String = TryCast(ViewState("SortColumn"), String)
            If name Is Nothing Then Return Nothing
            Dim col As BaseColumn = GetTableObject().TableDefinition.ColumnList.GetByAnyName(name)
            If col Is Nothing Then Return Nothing
            Dim s As New SqlBuilderSortOrder()
            s.Add(col, ViewState("SortDescending") Is Nothing)
            Return s
        End Function

        ''' <summary>A signature of the filters and search, to notice when the user changed them.</summary>
        Private Function FilterState() As String
            Dim parts As New List(Of String)
            For Each fc As FieldValueFilterControl In MiscUtils.FindAll(Of FieldValueFilterControl)(Me, True)
                parts.Add(If(fc.List IsNot Nothing, fc.List.SelectedValue, "") & "|" & If(fc.Box IsNot Nothing, fc.Box.Text, ""))
            Next
            For Each st As SearchTextControl In MiscUtils.FindAll(Of SearchTextControl)(Me, True)
                If st.Box IsNot Nothing Then parts.Add(st.Box.Text)
            Next
            Return String.Join(ControlChars.Lf, parts.ToArray())
        End Function

        Protected Overrides Sub OnDataBinding(ByVal e As EventArgs)
            MyBase.OnDataBinding(e)
            FillFilters()
            BindRows()
        End Sub

        Public Overrides Sub DataBind()
            OnDataBinding(EventArgs.Empty)
        End Sub

        Private Sub FillFilters()
            Dim t As BaseTable = GetTableObject()
            For Each fc As FieldValueFilterControl In MiscUtils.FindAll(Of FieldValueFilterControl)(Me, True)
                Dim col As BaseColumn = t.TableDefinition.ColumnList.GetByAnyName(fc.ColumnName)
                If fc.List Is Nothing OrElse col Is Nothing OrElse fc.List.Items.Count > 0 Then Continue For
                fc.List.Items.Add(New System.Web.UI.WebControls.ListItem("All", ""))
                For Each li As System.Web.UI.WebControls.ListItem In FieldValueDropDown.ChoicesFor(t, col)
                    fc.List.Items.Add(li)
                Next
            Next
        End Sub

        ''' <summary>Queries the current page and binds one row per record.</summary>
        Private Sub BindRows()
            Dim t As BaseTable = GetTableObject()
            If t Is Nothing OrElse Repeater Is Nothing Then Return
            Dim filter As BaseFilter = CurrentFilter()
            Dim total As Long = t.GetRecordListCount(filter, Nothing)
            Dim size As Integer = Math.Max(1, PageSize)
            ' A table with no control that moves to another page lists all its rows.
            If Not MiscUtils.FindAll(Of PagingControl)(Me, True).Any(Function(pc) pc.Role = "NextPage" OrElse pc.Role = "LastPage") Then size = BaseTable.MAX_BATCH_SIZE
            Dim last As Integer = CInt(Math.Max(0, Math.Ceiling(total / size) - 1))
            If PageIndex > last Then PageIndex = last
            If PageIndex < 0 Then PageIndex = 0
            Dim records As ArrayList = t.GetRecordList(filter, CurrentSort(), PageIndex + BaseTable.MIN_PAGE_NUMBER, size)
            Dim rowKeys As New List(Of String)
            _rowRecords.Clear()
            For i As Integer = 0 To records.Count - 1
                Dim r As BaseRecord = CType(records(i), BaseRecord)
                rowKeys.Add(If(TypeOf t Is PrimaryKeyTable, r.GetID().ToString(), ""))
                _rowRecords(i) = r
            Next

            Keys = rowKeys
            ViewState("Total") = total
            ViewState("FilterState") = FilterState()
            Repeater.DataSource = records
            Repeater.DataBind()
            _dirty = False
        End Sub

        Friend Sub Requery()
            PageIndex = 0
            _dirty = True
        End Sub

        Protected Overrides Sub OnLoad(ByVal e As EventArgs)
            MyBase.OnLoad(e)
            If Page.IsPostBack AndAlso ViewState("FilterState") IsNot Nothing AndAlso FilterState() <> CStr(ViewState("FilterState")) Then Requery()
        End Sub

        Protected Overrides Sub OnPreRender(ByVal e As EventArgs)
            MyBase.OnPreRender(e)
            If _dirty Then BindRows()
            Dim total As Long = If(ViewState("Total") Is Nothing, 0, CLng(ViewState("Total")))
            Dim pages As Long = Math.Max(1, CLng(Math.Ceiling(total / Math.Max(1, PageSize))))
            For Each pc As PagingControl In MiscUtils.FindAll(Of PagingControl)(Me, True)
                Dim lbl As System.Web.UI.WebControls.Label = MiscUtils.FindAll(Of System.Web.UI.WebControls.Label)(pc, False).FirstOrDefault()
                Dim box As System.Web.UI.WebControls.TextBox = MiscUtils.FindAll(Of System.Web.UI.WebControls.TextBox)(pc, False).FirstOrDefault()
                Select Case pc.Role
                    Case "CurrentPage" : If lbl IsNot Nothing Then lbl.Text = (PageIndex + 1).ToString()
                    Case "TotalPages" : If lbl IsNot Nothing Then lbl.Text = pages.ToString()
                    Case "TotalItems" : If lbl IsNot Nothing Then lbl.Text = total.ToString()
                    Case "PageSize" : If box IsNot Nothing Then box.Text = PageSize.ToString()
                End Select
            Next
            For Each sum As TableControlFieldSumLabel In MiscUtils.FindAll(Of TableControlFieldSumLabel)(Me, True)
                sum.Text = SumOf(sum)
            Next
        End Sub

        Private Function SumOf(ByVal sum As TableControlFieldSumLabel) As String
            Dim t As BaseTable = GetTableObject()
            Dim col As BaseColumn = FieldHelper.FindColumn(t.TableDefinition, sum.Column, sum.ID)
            If col Is Nothing Then Return ""
            Dim grand As Boolean = String.Equals(sum.Total, "Grand", StringComparison.OrdinalIgnoreCase) OrElse (String.IsNullOrEmpty(sum.Total) AndAlso sum.ID IsNot Nothing AndAlso sum.ID.IndexOf("Grand", StringComparison.OrdinalIgnoreCase) >= 0)
            Dim total As Double = 0
            If grand Then
                For Each r As BaseRecord In t.GetRecordList(CurrentFilter(), Nothing, BaseTable.MIN_PAGE_NUMBER, BaseTable.MAX_BATCH_SIZE)
                    total += r.GetValue(col).ToDouble()
                Next
            Else
                For Each rc As RecordControl In Rows()
                    Dim r As BaseRecord = RecordOfRow(rc)
                    If r IsNot Nothing Then total += r.GetValue(col).ToDouble()
                Next
            End If
            Return total.ToString("N2")
        End Function

        Friend Sub ToggleSort(ByVal column As String)
            If String.Equals(TryCast(ViewState("SortColumn"), String), column, StringComparison.OrdinalIgnoreCase) Then
                ViewState("SortDescending") = If(ViewState("SortDescending") Is Nothing, CObj(True), Nothing)
            Else
                ViewState("SortColumn") = column
                ViewState("SortDescending") = Nothing
            End If
            _dirty = True
        End Sub

        Friend Sub Paging(ByVal role As String)
            Dim total As Long = If(ViewState("Total") Is Nothing, 0, CLng(ViewState("Total")))
            Dim last As Integer = CInt(Math.Max(0, Math.Ceiling(total / Math.Max(1, PageSize)) - 1))
            Select Case role
                Case "FirstPage" : PageIndex = 0
                Case "PreviousPage" : PageIndex = Math.Max(0, PageIndex - 1)
                Case "NextPage" : PageIndex = Math.Min(last, PageIndex + 1)
                Case "LastPage" : PageIndex = last
                Case "PageSize"
                    Dim n As Integer
                    For Each pc As PagingControl In MiscUtils.FindAll(Of PagingControl)(Me, True)
                        If pc.Role <> "PageSize" Then Continue For
                        ' Only the page-size box's own validators are checked; one that fails keeps the page as it was.
                        Dim checks As List(Of System.Web.UI.WebControls.BaseValidator) = MiscUtils.FindAll(Of System.Web.UI.WebControls.BaseValidator)(pc, False)
                        checks.ForEach(Sub(v) v.Validate())
                        If checks.Any(Function(v) Not v.IsValid) Then Return
                        Dim box As System.Web.UI.WebControls.TextBox = MiscUtils.FindAll(Of System.Web.UI.WebControls.TextBox)(pc, False).FirstOrDefault()
                        If box IsNot Nothing AndAlso Integer.TryParse(box.Text.Trim(), n) AndAlso n >= 1 Then
                            ViewState("PageSize") = n
                            PageIndex = 0
                        End If
                    Next
                Case Else : Return
            End Select
            _dirty = True
        End Sub

        ''' <summary>Adds a blank row; the rows shown keep what the user typed, unsaved until Save.</summary>
        Friend Sub AddRow()
            Dim rowKeys As New List(Of String)
            Dim records As ArrayList = TypedRows(New List(Of RecordControl), rowKeys)
            records.Add(CType(GetTableObject(), PrimaryKeyTable).CreateRecord())
            rowKeys.Add("")
            ShowRows(records, rowKeys)
        End Sub

        ''' <summary>The rows' records holding what the user typed, less the rows left out; their keys go into rowKeys.</summary>
        Private Function TypedRows(ByVal leftOut As List(Of RecordControl), ByVal rowKeys As List(Of String)) As ArrayList
            Dim records As New ArrayList()
            For Each rc As RecordControl In Rows()
                Dim rec As BaseRecord = RecordOfRow(rc)
                If rec Is Nothing OrElse leftOut.Contains(rc) Then Continue For
                rc.ReadFields(rec)
                records.Add(rec)
                rowKeys.Add(KeyOfRow(rc))
            Next
            Return records
        End Function

        ''' <summary>Binds the given records as the rows, without querying.</summary>
        Private Sub ShowRows(ByVal records As ArrayList, ByVal rowKeys As List(Of String))
            _rowRecords.Clear()
            For i As Integer = 0 To records.Count - 1
                _rowRecords(i) = CType(records(i), BaseRecord)
            Next
            Keys = rowKeys
            Repeater.DataSource = records
            Repeater.DataBind()
        End Sub

        ''' <summary>Deletes the selected rows' records. While the table holds unsaved rows, the other rows stay as typed;
        ''' else the table is queried afresh.</summary>
        Friend Sub DeleteSelected()
            Dim sel As List(Of RecordControl) = SelectedRows()
            If sel.Count = 0 Then
                CType(Page, BasePage).ShowError("Select a record first.")
                Return
            End If
            For Each rc As RecordControl In sel
                Dim rec As BaseRecord = RecordOfRow(rc)
                If rec IsNot Nothing Then rec.Delete()
            Next
            Dim rowKeys As New List(Of String)
            Dim records As ArrayList = TypedRows(sel, rowKeys)
            If records.Cast(Of BaseRecord)().Any(Function(r) r.IsNew) Then ShowRows(records, rowKeys) Else _dirty = True
        End Sub

        ''' <summary>Sends the filtered rows as a CSV download.</summary>
        Friend Sub Export()
            Dim t As BaseTable = GetTableObject()
            Dim csv As String = t.ExportRecordData(CurrentFilter(), CurrentSort())
            Dim r As HttpResponse = Page.Response
            r.Clear()
            r.ContentType = "text/csv"
            r.AddHeader("Content-Disposition", "attachment; filename=" & t.TableDefinition.Name & ".csv")
            r.Write(csv)
            r.Flush()
            r.SuppressContent = True
            HttpContext.Current.ApplicationInstance.CompleteRequest()
        End Sub

        Friend Sub SaveRows()
            Page.Validate()
            If Not Page.IsValid Then Return
            Using save As New BaseClasses.Data.SqlProvider.SaveTransaction()
                Try
                    WriteRows()
                    save.Commit()
                Catch ex As Exception When TypeOf ex Is FormatException OrElse TypeOf ex Is Mono.Data.Sqlite.SqliteException
                    CType(Page, BasePage).ShowError(ex.Message)
                    Return
                End Try
            End Using
            _dirty = True
        End Sub

        ''' <summary>Saves the edited rows; a blank new row is skipped. Rows of a child table get the parent's key. The rows
        ''' keep their keys: a new row stays new until a save that is committed binds the rows afresh.</summary>
        Friend Sub WriteRows()
            If Not IsEditable Then Return
            Dim parent As RecordControl = ParentControl()
            Dim childCol As BaseColumn = Nothing, parentCol As BaseColumn = Nothing
            If parent IsNot Nothing Then childCol = ParentLink(parent, parentCol)
            For Each rc As RecordControl In Rows()
                Dim rec As BaseRecord = RecordOfRow(rc)
                If rec Is Nothing Then Continue For
                Dim anyInput As Boolean = rc.ReadFields(rec)
                If rec.IsNew AndAlso Not anyInput Then Continue For
                If childCol IsNot Nothing Then
                    Dim prec As BaseRecord = CType(parent.GetRecordData(False), BaseRecord)
                    If prec IsNot Nothing Then rec.SetValue(prec.GetValue(parentCol), childCol)
                End If
                rec.Save()
            Next
        End Sub
    End Class

End Namespace
