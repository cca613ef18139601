Imports LanroRo.dt_easysell

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    Dim link As String = "https://softwarevendor.example/"
    ''' <summary>
    ''' Public fields created with each window instance, so any code holding this frmMain reaches
    ''' the same table objects.
    ''' </summary>
    Public dtunit As New Unit_infoDataTable
    Public dtcust As New customer_infoDataTable
    Public dtitem As New item_infoDataTable
    Public dtsaledet As New Sales_detailsDataTable
    Public dtsaleinfo As New Sales_infoDataTable
    Public dtpurdet As New Purchase_detailsDataTable
    Public dtpurinfo As New Purchase_infoDataTable
    Public dtorder As New report_tableDataTable
    Public dtsup As New supplier_infoDataTable
    Public dtstock As New Stock_detailsDataTable
    Public dtcustled As New customer_ledgerDataTable
    Public dtsupled As New supplier_ledgerDataTable

    Public dtitemdetail As New additional_infoDataTable

    ''' <summary>
    ''' These four share the report_tableDataTable schema but are separate instances, so filling one
    ''' leaves the others unchanged.
    ''' </summary>
    Public dtsupled_temp As New report_tableDataTable
    Public dtcusled_temp As New report_tableDataTable
    Public dtTemp_supplier As New report_tableDataTable
    Public dtMarketwise_sale As New report_tableDataTable


    Public puras As New purchase_csvDataTable
    Public dtrecpt As New credit_returnDataTable
    Public dtexp As New outgoingExpensesDataTable

    ''' <summary>
    ''' The field initializers above run before this body, so every table already exists when
    ''' InitializeComponent builds the controls.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
