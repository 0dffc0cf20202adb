' Declares Obj_RstSisBd as a class with no members or behaviour.
Imports System.Management
Imports Microsoft.Win32

Imports System.Deployment
Imports System.Deployment.Application
Public Class Obj_RstSisBd

End Class
