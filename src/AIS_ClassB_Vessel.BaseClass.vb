Imports System.Drawing.Drawing2D
Imports System.Data.OleDb
Partial Public Class AIS_ClassB_Vessel
    Inherits TD.SandDock.UserTabbedDocument


#Region " Windows Form Designer generated code "
#End Region

End Class
