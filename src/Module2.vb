' Holds the shared SAPbobsCOM company connection that the SAP routines use.
Imports Eticadata.Diversos.Diversos
Imports Microsoft.Win32

Module Module2

    Public oCompany As SAPbobsCOM.Company

End Module
