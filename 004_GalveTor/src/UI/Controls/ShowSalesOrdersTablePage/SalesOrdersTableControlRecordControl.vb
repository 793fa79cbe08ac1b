Imports BaseClasses.Web.UI.WebControls

Imports GalveTor.Business

Namespace UI.Controls.ShowSalesOrdersTablePage

    ''' <summary>
    ''' One row of the sales orders table, bound to a SalesOrdersRecord; one literal per column of the table's header.
    ''' </summary>
    Public Class SalesOrdersTableControlRecordControl
        Inherits BaseApplicationRecordControl

        ''' <summary>
        ''' Each accessor below finds a child literal by passing its ID string to
        ''' FindControlRecursively on every read and caches nothing, so a method that uses the same
        ''' literal several times should read it once into a local.
        ''' </summary>
        Public ReadOnly Property OrderNo() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                ' The string "OrderNo" must match the child control's ID exactly. Renaming either
                ' side still compiles and only fails at run time. CType passes a Nothing result
                ' through unchanged, so check for Nothing before using the literal.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OrderNo"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        ''' <summary>
        ''' Being ReadOnly only stops the property from being reassigned. To change what the row
        ''' shows, set members on the returned literal.
        ''' </summary>
        Public ReadOnly Property OrderDate() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                ' If a control with this ID exists but is not a FieldValueLiteral, for example a
                ' plain Literal, the CType conversion throws InvalidCastException instead of
                ' returning Nothing.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OrderDate"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property SalesOfferNo() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SalesOfferNo"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property CustomerCode() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerCode"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property CustomerTitle() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerTitle"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property SalesRepresentative() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SalesRepresentative"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property CustomerContact() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerContact"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property ShipDate() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ShipDate"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        ''' <summary>
        ''' Currency and ItemCurrency are looked up under separate IDs, so each needs its own child
        ''' control, and setting one leaves the other as it was.
        ''' </summary>
        Public ReadOnly Property Currency() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Currency"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property SubTotal() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SubTotal"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property FreightTotal() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FreightTotal"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property OtherTotal() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OtherTotal"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        ''' <summary>
        ''' GrandTotal and Total are separate IDs and separate literals, so code that fills one does
        ''' not touch the other.
        ''' </summary>
        Public ReadOnly Property GrandTotal() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GrandTotal"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property Status() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Status"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property DeliveryDate() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DeliveryDate"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        ''' <summary>
        ''' The accessors from ProductCode on follow the same lookup pattern as those above. A
        ''' missing or mistyped ID fails the same way for each: Nothing for a missing control,
        ''' InvalidCastException for a wrong type.
        ''' </summary>
        Public ReadOnly Property ProductCode() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProductCode"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property StockCode() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StockCode"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property ProductName() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProductName"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property Quantity() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Quantity"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property UnitCode() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "UnitCode"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property ItemCurrency() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ItemCurrency"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property UnitPrice() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "UnitPrice"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property DiscountRate() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DiscountRate"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property TaxRate() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TaxRate"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property Total() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Total"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property TermsDescription() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TermsDescription"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property PaymentMethod() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PaymentMethod"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        ''' <summary>
        ''' Shadows hides any inherited member named GetRecord only for callers holding a reference
        ''' typed as this class. A call through a base-class reference does not reach this function.
        ''' readWrite is handed unchanged to GetRecordData.
        ''' </summary>
        Public Shadows Function GetRecord(ByVal readWrite As Boolean) As GalveTor.Business.SalesOrdersRecord
            ' When GetRecordData returns Nothing, the CType yields Nothing, so a row with no bound
            ' record gives Nothing. Record data of any type other than SalesOrdersRecord makes
            ' this conversion throw InvalidCastException.
            Return CType(Me.GetRecordData(readWrite), GalveTor.Business.SalesOrdersRecord)
        End Function

        ''' <summary>
        ''' Shadows narrows the inherited Page to BasePage only for callers that see this type. Code
        ''' holding a base reference still gets the plain inherited Page.
        ''' </summary>
        Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
            Get
                ' Before the control is added to a page, MyBase.Page is Nothing and this returns
                ' Nothing. A hosting page that does not derive from BasePage makes the cast throw
                ' InvalidCastException on every read.
                Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
            End Get
        End Property

    End Class

End Namespace
