Option Strict Off
Option Explicit On

Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace DRASADEX
    
    ''' <summary>
    ''' This declares the same XML type as the SystemActionCode enum in DRASADEX_DEV. The two are
    ''' still separate .NET types, so a value from one namespace cannot be assigned to the other
    ''' without conversion.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Enum SystemActionCode
        
        None
        
        ADD_RECORD
        
        CHART_BINDING
        
        CSV_EXPORT
        
        DELETE_RECORD
        
        EDIT_RECORD
        
        EXCEL_EXPORT
        
        FILE_UPLOAD
        
        GRID_BINDING
        
        LOOKUP
        
        LOOKUP_FILTER
        
        MERGE_SKU
        
        REPAIR_ALL
        
        RETRIEVE_DATA
        
        SKU_LIST
        
        SYSTEM_FILTER
        
        VIEW_PAGE
    End Enum
End Namespace
