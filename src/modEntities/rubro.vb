Namespace Global.modEntities

    ''' <summary>A product category (table rubro), in a tree through rubro_padre_id (0: root).</summary>
    Public Class rubro
        Inherits EntidadBase

        Public Property id As Integer
        Public Property descripcion As String = ""
        Public Property rubro_padre_id As Integer
        Public Property orden As Integer
        Public Property cuenta_id As Integer
        Public Property sucursal_id As Integer
        Public Property baja As Boolean
        Public Property DescripcionModif As String = ""

        Private _Rubro_padre As rubro
        Public Property Rubro_padre As rubro
            Get
                Return Referencia(_Rubro_padre, "rubro", rubro_padre_id)
            End Get
            Set(value As rubro)
                _Rubro_padre = value
            End Set
        End Property

        Private _Cuenta As cuenta
        Public Property Cuenta As cuenta
            Get
                Return Referencia(_Cuenta, "cuenta", cuenta_id)
            End Get
            Set(value As cuenta)
                _Cuenta = value
            End Set
        End Property

        Public ReadOnly Property vDadaDeBaja As Boolean
            Get
                Return baja
            End Get
        End Property

        ''' <summary>The order key of the rubro within the tree: the parents' orders first, as "0001.0003".</summary>
        Public ReadOnly Property vOrden As String
            Get
                Dim Propio = orden.ToString("0000")
                Return If(rubro_padre_id = 0, Propio, Rubro_padre.vOrden & "." & Propio)
            End Get
        End Property

        ''' <summary>The path from the root, as "Hogar - Cocina".</summary>
        Public ReadOnly Property v_NombreRubrosPadres As String
            Get
                Return If(rubro_padre_id = 0, descripcion, Rubro_padre.v_NombreRubrosPadres & " - " & descripcion)
            End Get
        End Property

        Public ReadOnly Property nombre As String
            Get
                Return descripcion
            End Get
        End Property

        ''' <summary>The rubros from the root of its tree down to this one.</summary>
        Public ReadOnly Property lst_rubro_padre As List(Of rubro)
            Get
                Dim Lista = If(rubro_padre_id = 0, New List(Of rubro), Rubro_padre.lst_rubro_padre)
                Lista.Add(Me)
                Return Lista
            End Get
        End Property

        ''' <summary>The root rubro of its tree (itself when it has no parent).</summary>
        Public Function GetRubroPadre() As rubro
            Return lst_rubro_padre.First
        End Function

        Private _v_lst_Hijos As List(Of rubro)
        Public Property v_lst_Hijos As List(Of rubro)
            Get
                Return Hijos(_v_lst_Hijos, "rubro", "rubro_padre_id", id)
            End Get
            Set(value As List(Of rubro))
                _v_lst_Hijos = value
            End Set
        End Property

        ''' <summary>The rubros above this one, from the root down.</summary>
        Public ReadOnly Property RubrosPadres As List(Of rubro)
            Get
                Return lst_rubro_padre.Where(Function(r) r IsNot Me).ToList
            End Get
        End Property

        Public ReadOnly Property vRaiz As rubro
            Get
                Return GetRubroPadre()
            End Get
        End Property

        ''' <summary>Every rubro below R, at any depth.</summary>
        Public Function lstHijosRecursivo(ByVal R As rubro) As List(Of rubro)
            Return R.v_lst_Hijos.SelectMany(Function(h) {h}.Concat(lstHijosRecursivo(h))).ToList
        End Function

        Private _lst_Propiedad As List(Of propiedad)
        Public ReadOnly Property lst_Propiedad As List(Of propiedad)
            Get
                Return Hijos(_lst_Propiedad, "propiedad", "rubro_id", id)
            End Get
        End Property

    End Class

End Namespace
