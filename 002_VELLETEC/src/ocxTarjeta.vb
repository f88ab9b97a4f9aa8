''' <summary>
''' Card-style control that displays a title, an amount and a percentage. Each property setter
''' stores its value in a backing field and then writes it to the matching label, so the label shows
''' the last value assigned through that property. The getters return the backing field, not the
''' label text.
''' </summary>
Public Class ocxTarjeta
    ''' <summary>
    ''' Helper used only to format Valor for display.
    ''' </summary>
    Private CSistema As New CSistema

    Private TituloValue As String
    Public Property Titulo As String
        Get
            Return TituloValue
        End Get
        Set(ByVal value As String)
            TituloValue = value
            lblTitulo.Text = value
        End Set
    End Property
    Private ValorValue As Decimal
    Public Property Valor As Decimal
        Get
            Return ValorValue
        End Get
        Set(ByVal value As Decimal)
            ValorValue = value
            ' The Decimal field keeps full precision. Only the label text goes through
            ' FormatoNumero, with two decimals.
            lblValor.Text = CSistema.FormatoNumero(value, False, 2)
        End Set
    End Property

    Private PorcentajeValue As String
    Public Property Porcentaje As String
        Get
            Return PorcentajeValue
        End Get
        Set(ByVal value As String)
            PorcentajeValue = value
            ' The percentage is kept as text and shown unformatted.
            lblPorcentaje.Text = value
        End Set
    End Property


End Class
