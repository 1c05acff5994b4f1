' Arranges the automatically generated columns of the sections grid on this form, giving six known
' fields a fixed order and width.
Imports MNCommonLibrary
Imports SharedLibrary
Imports HSDatabaseManagement
Imports HSSecurity
Imports MNPOS
Imports MNAccounting

Public Class RSTDeviceProfileForm
    Inherits MNCommonLibrary.MNForm

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Both sides of each comparison are lowercased, so matching ignores case. Columns not listed
    ''' here keep their default order and width.
    ''' </summary>
    Private Sub SectionsGrid_PreparingGeneratedColumnStyles(ByVal sender As Object, ByVal e As SharedLibrary.SLDataGrid.DefaultColumnSettingsCollection) Handles SectionsGrid.PreparingGeneratedColumnStyles
        Dim its As SLDataGrid.DefaultColumnSettings
        Dim key As String

        For Each its In e
            key = its.MappingName.ToLower

            If (key = "rstdpsSection_ID_value".ToLower) Then
                ' The orders run from 0 to 5 in the sequence below, so the section value comes
                ' first and the remarks last.
                its.Order = 0
                its.Width = 130

            ElseIf (key = "rstdpsTableNumbers".ToLower) Then
                its.Order = 1
                its.Width = 100

            ElseIf (key = "rstdpsFromDateTime".ToLower) Then
                its.Order = 2
                its.Width = 70

            ElseIf (key = "rstdpsToDateTime".ToLower) Then
                its.Order = 3
                its.Width = 70

            ElseIf (key = "rstdpsisStop".ToLower) Then
                its.Order = 4
                its.Width = 30

            ElseIf (key = "rstdpsRemarks".ToLower) Then
                its.Order = 5
                its.Width = 100
            End If
        Next
    End Sub

End Class
