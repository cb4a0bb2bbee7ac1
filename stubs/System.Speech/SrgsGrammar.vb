' Stand-in for System.Speech.Recognition.SrgsGrammar (Windows SRGS grammar documents), for
' running Go World under Mono. Only one-of lists of phrases are supported.
Imports System.Collections.Generic
Imports System.Collections.ObjectModel

Namespace System.Speech.Recognition.SrgsGrammar

    ''' <summary>Base of the elements a rule can hold.</summary>
    Public MustInherit Class SrgsElement
        Friend MustOverride Function Phrases() As IEnumerable(Of String)
    End Class

    ''' <summary>A list of alternative phrases; any one of them may be said.</summary>
    Public Class SrgsOneOf
        Inherits SrgsElement
        Private ReadOnly _items As String()

        Public Sub New(ParamArray alternateItems As String())
            _items = If(alternateItems, New String() {})
        End Sub

        Friend Overrides Function Phrases() As IEnumerable(Of String)
            Return _items
        End Function
    End Class

    ''' <summary>A named rule; its elements are alternatives.</summary>
    Public Class SrgsRule
        Private ReadOnly _elements As New List(Of SrgsElement)()

        Public Sub New(id As String)
            Me.Id = id
        End Sub

        Public ReadOnly Property Id As String

        Public Sub Add(element As SrgsElement)
            _elements.Add(element)
        End Sub

        Friend Function Phrases() As IEnumerable(Of String)
            Dim all As New List(Of String)()
            For Each el In _elements
                all.AddRange(el.Phrases())
            Next
            Return all
        End Function
    End Class

    Public Class SrgsRulesCollection
        Inherits Collection(Of SrgsRule)
    End Class

    ''' <summary>A grammar document: its root rule gives the phrases that can be recognized.</summary>
    Public Class SrgsDocument
        Public ReadOnly Property Rules As New SrgsRulesCollection()
        Public Property Root As SrgsRule
    End Class

End Namespace
