Namespace Global.modEntities

    ''' <summary>A colouring rule (table regla): rows that meet all its conditions take its color.</summary>
    Public Class regla
        Inherits EntidadBase

        Public Property id As Integer
        Public Property regla_aplica_id As Integer
        Public Property nombre As String = ""
        Public Property color As String = ""

        Private _lstReglaCondicion As List(Of regla_condicion)
        Public ReadOnly Property lstReglaCondicion As List(Of regla_condicion)
            Get
                Return Hijos(_lstReglaCondicion, "regla_condicion", "regla_id", id)
            End Get
        End Property


        ''' <summary>The rule as the user picks it in a report's parameter.</summary>
        Public ReadOnly Property texto As String
            Get
                Return nombre
            End Get
        End Property

        ''' <summary>
        ''' Whether Valor meets every condition of this rule on the field Campo (operators &lt;, &gt;, &lt;=, &gt;=, =,
        ''' &lt;&gt;, CONTIENE), compared as numbers when both sides are numbers, else as text; False when the rule has
        ''' none on it.
        ''' </summary>
        Public Function CampoCumpleRegla(ByVal Campo As String, ByVal Valor As Object) As Boolean
            Dim Conds = lstReglaCondicion.FindAll(Function(c) String.Equals(c.Regla_campo.nombre, Campo, StringComparison.OrdinalIgnoreCase))
            Return Conds.Count > 0 AndAlso Conds.TrueForAll(Function(c) Cumple(c, Valor))
        End Function

        Private Shared Function Cumple(ByVal Cond As regla_condicion, ByVal Valor As Object) As Boolean
            Dim Texto = Convert.ToString(Valor, Globalization.CultureInfo.InvariantCulture)
            If Cond.operador = "CONTIENE" Then Return Texto.IndexOf(Cond.valor, StringComparison.OrdinalIgnoreCase) >= 0
            Dim A, B As Decimal
            Dim Comp As Integer
            If Decimal.TryParse(Texto, Globalization.NumberStyles.Any, Globalization.CultureInfo.InvariantCulture, A) AndAlso
               Decimal.TryParse(Cond.valor.Replace(",", "."), Globalization.NumberStyles.Any, Globalization.CultureInfo.InvariantCulture, B) Then
                Comp = A.CompareTo(B)
            Else
                Comp = String.Compare(Texto, Cond.valor, StringComparison.OrdinalIgnoreCase)
            End If
            Select Case Cond.operador
                Case "<" : Return Comp < 0
                Case ">" : Return Comp > 0
                Case "<=" : Return Comp <= 0
                Case ">=" : Return Comp >= 0
                Case "=" : Return Comp = 0
                Case "<>" : Return Comp <> 0
            End Select
            Return False
        End Function
    End Class

End Namespace
