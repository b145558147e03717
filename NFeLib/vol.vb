''' <summary>
''' Describes one transported-volume entry for XML serialization, pairing properties with
''' ShouldSerialize methods stating whether each element should be written: nVol is dropped when
''' Nothing, esp and marca also when empty, and pesoL and pesoB when they hold no value. Both weight
''' setters go through RoundDecimal, which rounds with Decimal.Round (midpoint to even), formats
''' with exactly casasDecimais digits in the current culture and parses back with that culture, so
''' the stored value keeps that scale: 1.2 becomes 1.200 and 2.34565 becomes 2.3456. The nullable
''' overload passes Nothing through unchanged. The lacres list serializes as repeated elements
''' without a wrapper.
''' </summary>
Public Class vol
    Public Property qVol As Decimal
    Private Function ShouldSerializeqVol() As Boolean
    End Function
    Public Property esp As String
    Private Function ShouldSerializeesp() As Boolean
        Return (esp IsNot Nothing) AndAlso (esp <> String.Empty)
    End Function
    Public Property marca As String
    Private Function ShouldSerializemarca() As Boolean
        Return (marca IsNot Nothing) AndAlso (marca <> String.Empty)
    End Function
    Public Property nVol As String
    Private Function ShouldSerializenVol() As Boolean
        Return (nVol IsNot Nothing)
    End Function
    Private _pesoL As System.Nullable(Of Decimal)
    Public Property pesoL As System.Nullable(Of Decimal)
        Get
            Return _pesoL
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            _pesoL = RoundDecimal(value, 3)
        End Set
    End Property

    Public Function ShouldSerializepesoL() As Boolean
        Return pesoL.HasValue
    End Function

    Private _pesoB As System.Nullable(Of Decimal)
    Public Property pesoB As System.Nullable(Of Decimal)
        Get
            Return _pesoB
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            _pesoB = RoundDecimal(value, 3)
        End Set
    End Property

    Public Function ShouldSerializepesoB() As Boolean
        Return pesoB.HasValue
    End Function
    <System.Xml.Serialization.XmlElement("")> Public Property lacres As List(Of lacres)

    Public Shared Function RoundDecimal(ByVal valor As Decimal, ByVal casasDecimais As Integer) As Decimal
        Dim arredondado As Decimal = Decimal.Round(valor, casasDecimais)
        Dim texto As String = arredondado.ToString("F" & casasDecimais, Globalization.CultureInfo.CurrentCulture)
        Return Decimal.Parse(texto)
    End Function

    Public Shared Function RoundDecimal(ByVal valor As System.Nullable(Of Decimal), ByVal casasDecimais As Integer) As System.Nullable(Of Decimal)
        If Not valor.HasValue Then
            Return Nothing
        Else
            Return RoundDecimal(valor.Value, casasDecimais)
        End If
    End Function
End Class
