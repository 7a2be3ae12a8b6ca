Imports System.Runtime.InteropServices


<Guid("6B456AEA-0B04-49A9-A837-961DE3E4D0DE"), ComVisible(True)> _
Public Enum SAFPluginTypeEnum
	sTelebankExport = &H1
	sTelebankImport = &H2
	sExportData = &H3        ' dataexport plugin
	sImportData = &H4        ' dataimport plugin
	sExternalData = &H5      ' externaldata
	sISAFObjectPlugin = &H6      ' isafobject plugin
End Enum
