' Keeps a collection of property view models owned by a TrippLiteViewModel, passed to the base
' class at construction, and finds one by its code.
Imports System
Imports System.ComponentModel
Imports System.ComponentModel.Design
Imports System.Collections.Concurrent
Imports DataTools.Interop.TrippLite
Imports System.Windows

Imports System.Threading.Thread

Namespace ElleRa
    Public Class TrippLitePropertyBagViewModel
        Inherits DependencyCollectionBase(Of TrippLitePropertyViewModel, TrippLiteViewModel)

        Public Overrides ReadOnly Property IsReadOnly() As Boolean
            Get
                Return False
            End Get
        End Property
        ''' <summary>
        ''' Scans in enumeration order and returns the first entry whose Code equals c, or Nothing
        ''' when none matches; with duplicate codes, later entries are never returned.
        ''' </summary>
        Public Function GetPropertyByCode(c As TrippLiteCodes) As TrippLitePropertyViewModel
            For Each p As TrippLitePropertyViewModel In Me
                If (p.Code = c) Then Return p
            Next
            Return Nothing
        End Function
        Public Sub New(owner As TrippLiteViewModel)
            MyBase.New(owner)
        End Sub

    End Class

End Namespace
