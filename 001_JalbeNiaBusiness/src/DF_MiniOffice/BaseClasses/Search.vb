' Holds the shared settings of a search for concrete searches to inherit: the result limit, the
' word-matching rule, the field-crossing rule and the output kind. The limit is read through the
' default Top property. Top passes the stored request to GetMax, which caps it at a per-kind
' ceiling from RealMax, or forces the demo limit in demo mode. Top then stores the capped value
' back, so later reads start from it.
Option Explicit On
Option Strict On

Namespace DF_MiniOffice.BaseClasses
    Public MustInherit Class Search
        ''' <summary>
        ''' -1 means no limit was requested; the first read of Top replaces it with the full ceiling
        ''' for the kind asked.
        ''' </summary>
        Private _Top As Integer = -1
        Private _WordsCriteria As JalbeNia.Business.DF_MiniOffice.Types.Search.WordsMatchCriteria = JalbeNia.Business.DF_MiniOffice.Types.Search.WordsMatchCriteria.Any
        Private _CrossSearchCriteria As JalbeNia.Business.DF_MiniOffice.Types.Search.CrossSearchFieldsCriteria = JalbeNia.Business.DF_MiniOffice.Types.Search.CrossSearchFieldsCriteria.AnyFields
        ''' <summary>
        ''' Kept as a plain integer and converted to and from the Search.Kind enum on each access.
        ''' </summary>
        Private _Output As Integer = 3
        Public Property Output() As JalbeNia.Business.DF_MiniOffice.Types.Search.Kind
            Get
                Return CType(_Output, JalbeNia.Business.DF_MiniOffice.Types.Search.Kind)
            End Get
            Set(ByVal value As JalbeNia.Business.DF_MiniOffice.Types.Search.Kind)
                _Output = CType(value, Integer)
            End Set
        End Property
        Default Public Property Top(ByVal Tipo As Types.Kind) As Integer
            Get
                Dim Massimo As Integer
                Massimo = GetMax(MaxRequested:=_Top, Tipo:=Tipo)
                ' Writing back through the setter makes the cap stick. With _Top 50 read for
                ' ComuniCodiciFiscali, _Top becomes 30, so a later read for Banche caps it again
                ' to 10 and it never grows back.
                If Massimo <> _Top Then
                    Me.Top(Tipo) = Massimo
                End If
                Return _Top
            End Get
            Set(ByVal Value As Integer)
                _Top = Value
            End Set
        End Property

        Public Property WordsCriteria() As JalbeNia.Business.DF_MiniOffice.Types.Search.WordsMatchCriteria
            Get
                Return _WordsCriteria
            End Get
            Set(ByVal value As JalbeNia.Business.DF_MiniOffice.Types.Search.WordsMatchCriteria)
                _WordsCriteria = value
            End Set
        End Property

        Public Property CrossSearchCriteria() As JalbeNia.Business.DF_MiniOffice.Types.Search.CrossSearchFieldsCriteria
            Get
                Return _CrossSearchCriteria
            End Get
            Set(ByVal value As JalbeNia.Business.DF_MiniOffice.Types.Search.CrossSearchFieldsCriteria)
                _CrossSearchCriteria = value
            End Set
        End Property
        Private Function GetMax(ByVal MaxRequested As Integer, ByVal Tipo As Types.Kind) As Integer
            Dim DemoLimit As Integer = 4
            Try
                ' The demo check comes first, so in demo mode every request and kind yields 4.
                If Registration.Registration.isDemo Then ' otherwise your demo limit is bigger than allowed 4 results
                    Return DemoLimit
                End If

                ' Zero or negative requests, such as the initial -1, take the full ceiling for the
                ' kind.
                If MaxRequested <= 0 Then
                    Return RealMax(Tipo)
                End If
                ' For Banche a request of 5 stays 5, while 12 becomes 10.
                If MaxRequested >= RealMax(Tipo) Then
                    Return RealMax(Tipo)
                Else
                    Return MaxRequested
                End If
            Catch ex As Exception
                ' Any exception, including one from the registration check, falls back to the demo
                ' limit of 4.
                Return DemoLimit
            End Try
        End Function
        ''' <summary>
        ''' Gives the result ceiling for each kind; kinds not listed get 10.
        ''' </summary>
        Private Function RealMax(ByVal Tipo As Types.Kind) As Integer
            Select Case Tipo
                Case Types.Kind.Banche
                    Return 10
                Case Types.Kind.PrefissiTelefoniciInternazionali
                    Return 3
                Case Types.Kind.PrefissiTelefoniciNazionali
                    Return 3
                Case Types.Kind.ComuniCodiceCatastali
                    Return 30
                Case Types.Kind.ComuniCodiciFiscali
                    Return 30
                Case Types.Kind.ComuniCodiciPostali
                    Return 10
                Case Else
                    Return 10
            End Select
        End Function
    End Class
End Namespace
