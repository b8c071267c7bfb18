Imports System.Threading
Imports System.Net.Sockets
#Region " Class BaseBAM "

Partial Public Class BaseBAM
  Inherits TD.SandDock.UserTabbedDocument

#Region " Class variables, Constructor, Destructors & Dispose "


#End Region

End Class

#End Region
