' Stand-in for the vendor's Telerik.Web.UI control library: written from the page's calls only.

Namespace Telerik.Web.UI

    ''' <summary>
    ''' Common base of the list controls (combo box, autocomplete box): a skin name and the
    ''' data source with the fields that give each item its text and value.
    ''' </summary>
    Public Class RadDataBoundControl
        Inherits WebControl

        Public Property Skin As String
        Public Property DataSource As Object
        Public Property DataTextField As String = ""
        Public Property DataValueField As String = ""

        ''' <summary>The rows of DataSource (a DataTable gives its rows' views).</summary>
        Protected Function DataRows() As IEnumerable
            If TypeOf DataSource Is IListSource Then Return CType(DataSource, IListSource).GetList()
            Return If(TryCast(DataSource, IEnumerable), New Object() {})
        End Function

        ''' <summary>A row's field, or the row itself when no field is named or the row is a string.</summary>
        Protected Shared Function FieldOf(row As Object, field As String) As String
            If field = "" OrElse TypeOf row Is String Then Return Convert.ToString(row)
            Return Convert.ToString(DataBinder.GetPropertyValue(row, field))
        End Function

    End Class

End Namespace
