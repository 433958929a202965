Imports System
Imports System.ComponentModel
Imports System.ComponentModel.Design
Imports System.Collections.Concurrent

Imports System.Threading.Thread

Namespace ElleRa
    Public Class TrippLitePropertyBagViewModel
        Inherits DependencyCollectionBase(Of TrippLitePropertyViewModel, TrippLiteViewModel)

        ''' <summary>
        ''' Always False, so entries can be added and removed.
        ''' </summary>
        Public Overrides ReadOnly Property IsReadOnly() As Boolean
            Get
                Return False
            End Get
        End Property
        ''' <summary>
        ''' Scans every entry in order and returns the first whose Code matches, or Nothing when
        ''' none does.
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
