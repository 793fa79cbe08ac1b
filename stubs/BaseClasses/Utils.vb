' Stand-in for the outside runtime library BaseClasses: utilities used by pages and controls.
Imports System.Web.UI

Namespace BaseClasses.Utils

    Public Module MiscUtils

        ''' <summary>Depth-first search of the whole subtree below root by ID, across naming containers.</summary>
        Public Function FindControlRecursively(ByVal root As Control, ByVal id As String) As Control
            If root Is Nothing Then Return Nothing
            For Each c As Control In root.Controls
                If String.Equals(c.ID, id, StringComparison.OrdinalIgnoreCase) Then Return c
                Dim found As Control = FindControlRecursively(c, id)
                If found IsNot Nothing Then Return found
            Next
            Return Nothing
        End Function

        ''' <summary>The record components below parent (not inside another one), in document order; never Nothing.</summary>
        Public Function GetChildRecordComponents(ByVal parent As Control) As IRecordComponent()
            Dim list As New List(Of IRecordComponent)
            Collect(parent, list)
            Return list.ToArray()
        End Function

        Private Sub Collect(ByVal parent As Control, ByVal list As List(Of IRecordComponent))
            For Each c As Control In parent.Controls
                If TypeOf c Is IRecordComponent Then
                    list.Add(CType(c, IRecordComponent))
                Else
                    Collect(c, list)
                End If
            Next
        End Sub

        ''' <summary>All controls of a type below parent, in document order.</summary>
        Friend Function FindAll(Of T As Class)(ByVal parent As Control, ByVal stopAtRecords As Boolean) As List(Of T)
            Dim list As New List(Of T)
            FindAllInto(parent, list, stopAtRecords)
            Return list
        End Function

        Private Sub FindAllInto(Of T As Class)(ByVal parent As Control, ByVal list As List(Of T), ByVal stopAtRecords As Boolean)
            For Each c As Control In parent.Controls
                If TypeOf c Is T Then list.Add(CType(CObj(c), T))
                If stopAtRecords AndAlso (TypeOf c Is IRecordComponent OrElse TypeOf c Is Web.UI.WebControls.TableControl) Then Continue For
                FindAllInto(c, list, stopAtRecords)
            Next
        End Sub

        ''' <summary>The nearest ancestor of a type, or Nothing.</summary>
        Friend Function FindAncestor(Of T As Class)(ByVal c As Control) As T
            Dim p As Control = If(c Is Nothing, Nothing, c.Parent)
            While p IsNot Nothing
                If TypeOf p Is T Then Return CType(CObj(p), T)
                p = p.Parent
            End While
            Return Nothing
        End Function
    End Module

    Public Class NetUtils
        ''' <summary>The query-string value, or Nothing when it is absent.</summary>
        Public Shared Function GetUrlParam(ByVal page As Page, ByVal name As String, ByVal mandatory As Boolean) As String
            Dim v As String = page.Request.QueryString(name)
            If mandatory AndAlso (v Is Nothing OrElse v = "") Then Throw New ArgumentException("The URL parameter '" & name & "' is missing.")
            Return v
        End Function
    End Class

    Public Class StringUtils
        Public Shared Function InvariantUCase(ByVal s As String) As String
            If s Is Nothing Then Return Nothing
            Return s.ToUpperInvariant()
        End Function

        Public Shared Function InvariantLCase(ByVal s As String) As String
            If s Is Nothing Then Return Nothing
            Return s.ToLowerInvariant()
        End Function
    End Class

End Namespace

Namespace BaseClasses.Web

    Public Class AspxTextWriter
        ''' <summary>A quoted, escaped JavaScript string literal.</summary>
        Public Shared Function CreateJScriptStringLiteral(ByVal s As String) As String
            If s Is Nothing Then Return "''"
            Dim sb As New System.Text.StringBuilder("'")
            For Each ch As Char In s
                Select Case ch
                    Case "'"c : sb.Append("\'")
                    Case """"c : sb.Append("\""")
                    Case "\"c : sb.Append("\\")
                    Case ControlChars.Cr : sb.Append("\r")
                    Case ControlChars.Lf : sb.Append("\n")
                    Case "<"c : sb.Append("\x3C")
                    Case ">"c : sb.Append("\x3E")
                    Case Else : sb.Append(ch)
                End Select
            Next
            Return sb.Append("'").ToString()
        End Function

        Public Shared Function CreateJScriptBlock(ByVal script As String) As String
            Return "<script type=""text/javascript"">" & vbCrLf & script & vbCrLf & "</script>"
        End Function
    End Class

End Namespace
