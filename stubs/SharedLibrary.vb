' Stand-in for the maker's SharedLibrary: only the members that MNRestaurant calls.
Namespace SharedLibrary

    ''' <summary>A text in Arabic and in English; ToString gives the one of the current UI culture.</summary>
    Public Class DualStrings
        Public ReadOnly Arabic, English As String

        Public Sub New(ByVal arabic As String, ByVal english As String)
            Me.Arabic = arabic
            Me.English = english
        End Sub

        Public Overrides Function ToString() As String
            Return If(Globalization.CultureInfo.CurrentUICulture.TwoLetterISOLanguageName = "ar", Arabic, English)
        End Function
    End Class

    ''' <summary>A column's name where it is read (the query) and where it is written (the table).</summary>
    Public Class DualColumns
        Public ReadOnly ReadColumnName, WriteColumnName As String

        Public Sub New(ByVal readColumnName As String, ByVal writeColumnName As String)
            Me.ReadColumnName = readColumnName
            Me.WriteColumnName = writeColumnName
        End Sub
    End Class

    ''' <summary>Binds a control to a column of its DataBinder's query (read) and table (write).</summary>
    Public Class SLDataBindingBase
        Public Enum BindingAttributeEnum
            NotNull = 1
        End Enum

        Public ReadOnly Owner As Object
        Public ReadColumnName, WriteColumnName As String
        Public Attributes As BindingAttributeEnum

        Public Sub New(ByVal owner As Object)
            Me.Owner = owner
        End Sub

        Public WriteOnly Property DataBinder() As MNCommonLibrary.MNDataBinder
            Set(ByVal value As MNCommonLibrary.MNDataBinder)
                value.Bindings.Add(Me)
            End Set
        End Property
    End Class

    Public Class SLDatabaseSideCommitter
        Public Enum DmlLockLevel
            Table
        End Enum

        Public SaveStoredProcedureName, DeleteStoredProcedureName As String
        Public InsertStatementLockLevel As DmlLockLevel
    End Class

    Public Class SLDataGrid
        Public Class DefaultColumnSettings
            Public MappingName As String
            Public Order As Integer = Integer.MaxValue
            Public Width As Integer
        End Class

        Public Class DefaultColumnSettingsCollection
            Inherits List(Of DefaultColumnSettings)
        End Class
    End Class

End Namespace
