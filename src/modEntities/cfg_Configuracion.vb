Imports System.Runtime.CompilerServices

Namespace Global.modEntities

    ''' <summary>
    ''' The ERP's settings: each Param_X is the row "X" (underscores as spaces) of the table parametro,
    ''' where its default is stored when the row is missing.
    ''' </summary>
    Public Class cfg_Configuracion

        ''' <summary>The margins of a sheet in millimetres, from the text "superior;inferior;izquierdo;derecho".</summary>
        Public Class MargenesHoja
            ''' <summary>
            ''' Each margin is a millimetre count parsed with Val, so a missing or non-numeric part
            ''' becomes 0.
            ''' </summary>
            Public Property Superior As Double
            Public Property Inferior As Double
            Public Property Izquierdo As Double
            Public Property Derecho As Double

            ''' <summary>
            ''' Texto is read in the order superior;inferior;izquierdo;derecho, the same order the
            ''' default of Param_MARGENES_MM_FE uses. A Texto of Nothing concatenates as ";;;" and
            ''' gives four zeros.
            ''' </summary>
            Public Sub New(ByVal Texto As String)
                ' Appending ";;;" guarantees at least four parts. For example "5;8" becomes
                ' "5;8;;;", splits into 5, 8 and three empty strings, and gives Superior 5,
                ' Inferior 8, Izquierdo 0, Derecho 0. Parts past the fourth are ignored, and Val
                ' reads only a leading number with a period as decimal point, so "12,5" gives 12.
                Dim v = (Texto & ";;;").Split(";"c).Select(Function(x) Val(x)).ToArray
                ' The padding above makes the array hold at least four values, so indexing 0 to 3
                ' stays in range.
                Superior = v(0) : Inferior = v(1) : Izquierdo = v(2) : Derecho = v(3)
            End Sub
        End Class

        ''' <summary>
        ''' The compiler fills Propiedad with the name of the calling property, so Valor must be
        ''' called from inside a property named Param_ followed by the parameter key.
        ''' </summary>
        Private Shared Function Valor(ByVal defecto As String, ByVal descripcion As String, ByVal acceso As ClsEnumerados.Acceso, ByVal categoria As String,
                                      <CallerMemberName> Optional ByVal Propiedad As String = "") As String
            ' Strips the six characters of "Param_" and turns underscores into spaces, so
            ' Param_LOGO_REPORTES_SIN_BORDE reads the row "LOGO REPORTES SIN BORDE". Renaming a
            ' property therefore points it at another row, and a caller whose name is shorter than
            ' six characters makes Substring throw.
            Return parametro.GetValor(Propiedad.Substring("Param_".Length).Replace("_", " "), defecto, descripcion, acceso, categoria)
        End Function

        ''' <summary>
        ''' Every read of a Param_ property calls parametro.GetValor again; nothing is kept in this
        ''' class.
        ''' </summary>
        Public Shared ReadOnly Property Param_LOGO_REPORTES_SIN_BORDE As Boolean
            Get
                ' Only the exact text "1" yields True; "0", an empty value, " 1" or "SI" all read
                ' as False.
                Return Valor("0", "1=Se quita el borde a los logos de los reportes. 0=Los logos salen con borde como siempre.", ClsEnumerados.Acceso.Reportes, "REPORTES") = "1"
            End Get
        End Property

        ''' <summary>
        ''' Like every Boolean flag here, the default is "0", so without a stored row the feature
        ''' reads as off.
        ''' </summary>
        Public Shared ReadOnly Property Param_MOSTRAR_PROVINCIA_PAIS_EN_REPORTES As Boolean
            Get
                Return Valor("0", "1=Los reportes muestran la provincia y el país junto a la localidad. 0=Solo la localidad.", ClsEnumerados.Acceso.Reportes, "REPORTES") = "1"
            End Get
        End Property

        Public Shared ReadOnly Property Param_MOSTRAR_BONIFICACION_EN_PORCENTAJE As Boolean
            Get
                Return Valor("0", "1=La bonificación de las líneas se muestra en porcentaje. 0=Se muestra en importe.", ClsEnumerados.Acceso.Reportes, "REPORTES") = "1"
            End Get
        End Property

        Public Shared ReadOnly Property Param_OCULTAR_FECHA_IMPRESION_FACTURA As Boolean
            Get
                Return Valor("0", "1=No se imprime la fecha de impresión en los comprobantes de venta. 0=Se imprime.", ClsEnumerados.Acceso.Reportes, "REPORTES") = "1"
            End Get
        End Property

        ''' <summary>
        ''' Kept separate from Param_OCULTAR_FECHA_IMPRESION_FACTURA, so invoices and quotes can
        ''' hide the print date independently.
        ''' </summary>
        Public Shared ReadOnly Property Param_OCULTAR_FECHA_IMPRESION_PRESUPUESTO As Boolean
            Get
                Return Valor("0", "1=No se imprime la fecha de impresión en los presupuestos. 0=Se imprime.", ClsEnumerados.Acceso.Reportes, "REPORTES") = "1"
            End Get
        End Property

        Public Shared ReadOnly Property Param_USA_LEGAJO_CLIENTE As Boolean
            Get
                Return Valor("0", "1=Se muestra el legajo del cliente junto a su nombre. 0=No se muestra.", ClsEnumerados.Acceso.Sistema, "VENTA") = "1"
            End Get
        End Property

        Public Shared ReadOnly Property Param_THINFINITY_USA_IMPRESION_BROWSER As Boolean
            Get
                Return Valor("0", "1=Bajo Thinfinity los reportes se imprimen desde el navegador. 0=Se imprimen desde el visor.", ClsEnumerados.Acceso.Sistema, "SISTEMA") = "1"
            End Get
        End Property

        Public Shared ReadOnly Property Param_REPORTES_DE_CAJA_POR_HORA As Boolean
            Get
                Return Valor("0", "1=Los reportes de caja filtran por fecha y hora. 0=Solo por fecha.", ClsEnumerados.Acceso.Reportes, "REPORTES") = "1"
            End Get
        End Property

        Public Shared ReadOnly Property Param_MOSTRAR_NRO_USUARIO_FE As Boolean
            Get
                Return Valor("0", "1=Se imprime el número del vendedor en la Factura Electrónica. 0=No se imprime.", ClsEnumerados.Acceso.Reportes, "REPORTES") = "1"
            End Get
        End Property

        Public Shared ReadOnly Property Param_MOSTRAR_LEYENDA_COPIA_EN_REIMPRESION_FACTURAS As Boolean
            Get
                Return Valor("0", "1=Las facturas reimpresas llevan la leyenda COPIA. 0=No la llevan.", ClsEnumerados.Acceso.Reportes, "REPORTES") = "1"
            End Get
        End Property

        Public Shared ReadOnly Property Param_USA_HORA_EN_FECHA_COMPROMISO_OT As Boolean
            Get
                Return Valor("0", "1=La fecha de compromiso de las órdenes de trabajo incluye la hora. 0=Solo la fecha.", ClsEnumerados.Acceso.Reportes, "REPORTES") = "1"
            End Get
        End Property

        ''' <summary>
        ''' Decides whether the commitment date is printed at all;
        ''' Param_USA_HORA_EN_FECHA_COMPROMISO_OT only decides whether that date carries the hour.
        ''' </summary>
        Public Shared ReadOnly Property Param_MOSTRAR_FECHA_COMPROMISO_EN_OT As Boolean
            Get
                Return Valor("0", "1=Se imprime la fecha de compromiso en las órdenes de trabajo. 0=No se imprime.", ClsEnumerados.Acceso.Reportes, "REPORTES") = "1"
            End Get
        End Property

        ''' <summary>
        ''' Filed under SISTEMA with Acceso.Sistema, unlike the report flags around it, which use
        ''' REPORTES and Acceso.Reportes.
        ''' </summary>
        Public Shared ReadOnly Property Param_ES_AGENTE_DE_RETENCION As Boolean
            Get
                Return Valor("0", "1=La empresa es agente de retención. 0=No lo es.", ClsEnumerados.Acceso.Sistema, "SISTEMA") = "1"
            End Get
        End Property

        Public Shared ReadOnly Property Param_FILTRAR_POR_PROVINCIA_LIBRO_IVA_VENTA As Boolean
            Get
                Return Valor("0", "1=El Libro IVA Venta ofrece el filtro de provincia. 0=No lo ofrece.", ClsEnumerados.Acceso.Reportes, "REPORTES") = "1"
            End Get
        End Property

        Public Shared ReadOnly Property Param_HR_IMPRIME_SALDO_CLIENTE As Boolean
            Get
                Return Valor("0", "1=La hoja de ruta imprime el saldo de cada cliente. 0=No lo imprime.", ClsEnumerados.Acceso.Reportes, "REPORTES") = "1"
            End Get
        End Property

        Public Shared ReadOnly Property Param_MOSTRAR_CUENTA_ESTADO_CUENTA As Boolean
            Get
                Return Valor("0", "1=El estado de cuenta muestra la columna de la cuenta contable. 0=No la muestra.", ClsEnumerados.Acceso.Reportes, "REPORTES") = "1"
            End Get
        End Property

        Public Shared ReadOnly Property Param_MULTIEMPRESA_COMBINA_SUCURSALES As Boolean
            Get
                Return Valor("0", "1=Los reportes combinan las sucursales de todas las empresas. 0=Solo las de la empresa de la sesión.", ClsEnumerados.Acceso.Sistema, "SISTEMA") = "1"
            End Get
        End Property

        Public Shared ReadOnly Property Param_RECIBO_FORMATO_AGRUPADO As Boolean
            Get
                Return Valor("0", "1=El recibo agrupa sus líneas por forma de pago. 0=Muestra cada línea.", ClsEnumerados.Acceso.Reportes, "REPORTES") = "1"
            End Get
        End Property

        Public Shared ReadOnly Property Param_USA_PROPIEDAD_PRODUCTO As Boolean
            Get
                Return Valor("0", "1=El sistema utiliza propiedades de producto. 0=No las utiliza.", ClsEnumerados.Acceso.Sistema, "SISTEMA") = "1"
            End Get
        End Property

        Public Shared ReadOnly Property Param_USA_VENTA_WEB_SIMPLECOMMERCE As Boolean
            Get
                Return Valor("0", "1=El sistema vende por la web de SimpleCommerce. 0=No vende por la web.", ClsEnumerados.Acceso.Sistema, "SISTEMA") = "1"
            End Get
        End Property

        ''' <summary>
        ''' Returns the raw text, default "NO", not a Boolean, so callers compare it themselves;
        ''' nothing here normalises case or spaces.
        ''' </summary>
        Public Shared ReadOnly Property Param_PRODUCTO_CANTIDAD_CON_DECIMALES As String
            Get
                Return Valor("NO", "SI: si es sistema maneja cantidades de productos con decimales, NO: si solo maneja cantidades entera", ClsEnumerados.Acceso.Sistema, "SISTEMA")
            End Get
        End Property

        ''' <summary>
        ''' Also returns the text "0" or "1" rather than a Boolean like the flags above, so callers
        ''' must compare it to "1".
        ''' </summary>
        Public Shared ReadOnly Property Param_USA_PRODUCTO_CANTIDAD As String
            Get
                Return Valor("0", "1=El stock de los productos se lleva por cantidades. 0=Por unidad.", ClsEnumerados.Acceso.Sistema, "SISTEMA")
            End Get
        End Property

        ''' <summary>
        ''' An empty default means the row holds an empty legend until someone fills it; the text is
        ''' returned as stored.
        ''' </summary>
        Public Shared ReadOnly Property Param_LEYENDA_PIE_RECIBO As String
            Get
                Return Valor("", "Leyenda que se imprime al pie de los recibos.", ClsEnumerados.Acceso.Reportes, "REPORTES")
            End Get
        End Property

        Public Shared ReadOnly Property Param_LEYENDA_FACTURA_A_MONOTRIBUTISTA As String
            Get
                Return Valor("", "Leyenda que se imprime en las facturas A emitidas a monotributistas.", ClsEnumerados.Acceso.Reportes, "REPORTES")
            End Get
        End Property

        Public Shared ReadOnly Property Param_TITULO_COLUMNA_DESCRIPCION_FE As String
            Get
                Return Valor("", "Título de la columna de descripción en la Factura Electrónica. Vacío: el del reporte.", ClsEnumerados.Acceso.Reportes, "REPORTES")
            End Get
        End Property

        ''' <summary>
        ''' An empty value is returned as "". Per the description, that tells the account statement
        ''' to use the comprobante's type and number.
        ''' </summary>
        Public Shared ReadOnly Property Param_PREFIJO_FACTURA As String
            Get
                Return Valor("", "Prefijo de las facturas en el estado de cuenta. Vacío: el tipo y número del comprobante.", ClsEnumerados.Acceso.Reportes, "REPORTES")
            End Get
        End Property

        Public Shared ReadOnly Property Param_LEYENDA_PIE_PEDIDO As String
            Get
                Return Valor("", "Leyenda que se imprime al pie de los pedidos.", ClsEnumerados.Acceso.Reportes, "REPORTES")
            End Get
        End Property

        Public Shared ReadOnly Property Param_LEYENDA_FACTURA_CTA_CTE As String
            Get
                Return Valor("", "Leyenda que se imprime en las facturas en cuenta corriente.", ClsEnumerados.Acceso.Reportes, "REPORTES")
            End Get
        End Property

        Public Shared ReadOnly Property Param_LEYENDA_PIE_LISTA_PRECIOS As String
            Get
                Return Valor("", "Leyenda que se imprime al pie de las listas de precios.", ClsEnumerados.Acceso.Reportes, "REPORTES")
            End Get
        End Property

        ''' <summary>
        ''' The default "[]" is a pair of characters returned as one string; this property does not
        ''' check that the stored value has exactly two.
        ''' </summary>
        Public Shared ReadOnly Property Param_CARACTER_OCULTA_OBSERVACIONES As String
            Get
                Return Valor("[]", "Dos caracteres: el texto de las observaciones entre el primero y el segundo no se imprime.", ClsEnumerados.Acceso.Reportes, "REPORTES")
            End Get
        End Property

        ''' <summary>
        ''' CInt(Val(...)) turns the text into a number. "7" gives 7, "10 dias" gives 10, an empty
        ''' or non-numeric value gives 0, and "7.5" is rounded by CInt to 8.
        ''' </summary>
        Public Shared ReadOnly Property Param_PRESUPUESTO_DIAS_VENCIMIENTO As Integer
            Get
                Return CInt(Val(Valor("7", "Numero de dias para la leyenda de vencimiento del presupuesto", ClsEnumerados.Acceso.Reportes, "REPORTES")))
            End Get
        End Property

        ''' <summary>
        ''' Default 60; a stored 0, or text that Val cannot read, also gives 0 here.
        ''' </summary>
        Public Shared ReadOnly Property Param_MAXIMO_CARACTERES_DESCRIPCION_PRODUCTO As Integer
            Get
                Return CInt(Val(Valor("60", "Cantidad máxima de caracteres de la descripción de un producto en los comprobantes.", ClsEnumerados.Acceso.Reportes, "REPORTES")))
            End Get
        End Property

        ''' <summary>
        ''' 0, the default, stands for no category configured; any text Val cannot read also falls
        ''' to 0.
        ''' </summary>
        Public Shared ReadOnly Property Param_CATEGORIA_CLIENTE_TIENDA_NUBE As Integer
            Get
                Return CInt(Val(Valor("0", "Id de la categoría de cliente de los precios de la tienda web.", ClsEnumerados.Acceso.Sistema, "SISTEMA")))
            End Get
        End Property

        ''' <summary>
        ''' Like the other id parameters, this is 0 when unset; Val reads only leading digits, so
        ''' "12abc" gives 12.
        ''' </summary>
        Public Shared ReadOnly Property Param_ID_SERVICIO_ORDEN_BENEFICIO As Integer
            Get
                Return CInt(Val(Valor("0", "Id del servicio de las órdenes de beneficio.", ClsEnumerados.Acceso.Sistema, "SISTEMA")))
            End Get
        End Property

        ''' <summary>
        ''' The description allows only 0 or 1, but this getter returns whatever integer is stored
        ''' without checking that range.
        ''' </summary>
        Public Shared ReadOnly Property Param_FORMA_CALCULO_STOCK_FALTANTE As Integer
            Get
                Return CInt(Val(Valor("0", "Forma de calcular el stock faltante del análisis de stock: 0 o 1.", ClsEnumerados.Acceso.Reportes, "REPORTES")))
            End Get
        End Property

        Public Shared ReadOnly Property Param_IMPORTE_MINIMO_REPORTE_DEUDA As Decimal
            Get
                ' CDec(Val(...)) keeps decimals written with a period, so "1500.75" gives 1500.75,
                ' while "1500,75" stops at the comma and gives 1500.
                Return CDec(Val(Valor("0", "Importe mínimo de deuda que lista el reporte de deudores.", ClsEnumerados.Acceso.Reportes, "REPORTES")))
            End Get
        End Property

        Public Shared ReadOnly Property Param_FORMA_PAGO_LEYENDA_PROMOCIONES As List(Of String)
            Get
                ' Splits on commas, trims each part and drops empty ones. For example " EFECTIVO,
                ' ,TARJETA" gives EFECTIVO and TARJETA, and the empty default gives an empty list;
                ' case is kept as stored.
                Return Valor("", "Tipos de forma de pago, separados por coma, cuyos presupuestos llevan la leyenda de promociones.", ClsEnumerados.Acceso.Reportes, "REPORTES").Split(","c).Select(Function(x) x.Trim).Where(Function(x) x <> "").ToList
            End Get
        End Property

        Public Shared ReadOnly Property Param_MARGENES_MM_FE As MargenesHoja
            Get
                ' A new MargenesHoja is built on every read from the stored text; the default
                ' gives 10 mm on all four sides.
                Return New MargenesHoja(Valor("10;10;10;10", "Márgenes de la Factura Electrónica en milímetros: superior;inferior;izquierdo;derecho.", ClsEnumerados.Acceso.Reportes, "REPORTES"))
            End Get
        End Property

    End Class

End Namespace
