' Declares GetDadosIES event delegates: begin receives an operation count, while execute and stop
' take no arguments.
Imports System.Globalization.CultureInfo

Partial Public Class GetDadosIES


#Region "Events & Delegates"
    Public Delegate Sub OnBeginEventHandler(ByVal MaxOperacoes As Integer)
    Public Delegate Sub OnExecuteEventHandler()
    Public Delegate Sub OnStopEventHandler()
#End Region


End Class
