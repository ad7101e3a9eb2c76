using System;
using System.Data.SqlClient;
using RabbitMQ;
using TelviZo.BusinessEntities;
using Xunit;
using static RabbitMQTests.Servicios;

namespace RabbitMQTests
{
    /// <summary>An online store's order as the tray Bandeja Pedidos EC loads it from QUEUE_MQ (CargarDataPedidosEC), with the
    /// business layer set up as the program's start does.</summary>
    public class PedidosTiendaTests
    {
        static PedidosTiendaTests()
        {
            AjustesEscribibles.Instalar();
            General.CredencialSistema = (General.eCredencial)Enum.Parse(typeof(General.eCredencial), Ajuste("CredencialSistema"));
        }

        static object Pedido(string numero, string columna)
        {
            using (var cn = new SqlConnection(General.Conexion()))
            using (var cmd = new SqlCommand("SELECT " + columna + " FROM pedido WHERE idorder = @o ORDER BY idpedido DESC", cn))
            {
                cmd.Parameters.AddWithValue("@o", int.Parse(numero));
                cn.Open();
                return cmd.ExecuteScalar();
            }
        }

        [Fact]
        public void PedidoDeLaTiendaGuardaSuTiendaYOtroMensajeNoEsPedido()
        {
            string numero = (DateTime.Now.Ticks % 100000000).ToString();
            string pedido = "{\"order_number\":" + numero + ",\"name\":\"#" + numero + "\",\"currency\":\"USD\",\"total_price\":\"11.80\",\"total_tax\":\"1.80\",\"billing_address\":{\"company\":\"20601234565\"}," +
                            "\"line_items\":[{\"sku\":\"P001\",\"title\":\"CUADERNO\",\"quantity\":2,\"price\":\"5.00\"}]}";
            new DescargarColaMQPedidosEC().Nuevo(pedido, "eco_shopify.77.pedidos_down", ConexionMQ, "CAJA-01");

            new CargarDataSoluFlexMQ().CargarDataPedidosEC(pedido);
            TelviZo.BusinessLogic.BandejaColas_BL.Actualizar(Filas("eco_shopify.77.pedidos_down", numero).Rows[0]["secuencial"], "42", "1"); // as the tray marks it
            Assert.Equal(77, Convert.ToInt32(Pedido(numero, "idecommerce")));
            Assert.Equal(11.80m, Convert.ToDecimal(Pedido(numero, "importe_total")));
            // Listed by Pedidos under its type, and once approved by Facturar Pedidos in the web warehouse.
            Assert.Equal("E-COMMERCE", Pedido(numero, "(SELECT t.descripcion FROM pedido_tipo t WHERE t.idpedido_tipo = pedido.idpedido_tipo)"));
            Assert.Equal("20601234565", Pedido(numero, "(SELECT p.numero_identidad FROM persona p WHERE p.idpersona = pedido.idpersona)"));
            Assert.Equal(5.00m, Convert.ToDecimal(Pedido(numero, "(SELECT d.precio_publico FROM pedido_detalle d WHERE d.idpedido = pedido.idpedido)"))); // the price Facturar Pedidos bills
            Assert.Equal("ALMACEN ON WEB", Pedido(numero, "(SELECT x.almacen FROM almacen x WHERE x.idalmacen = pedido.idalmacen)"));
            // Paid on the web, invoiced to the company's RUC: Facturar Pedidos reads both when the order is clicked.
            Assert.Equal("001", Pedido(numero, "codigo_forpag"));
            Assert.Equal("001", Pedido(numero, "codigo_documento_generar"));

            // A pedidos_down message (fields by position, no line_items) is not a store's order.
            string otro = (DateTime.Now.Ticks % 100000000 + 1).ToString();
            Assert.ThrowsAny<Exception>(() => new CargarDataSoluFlexMQ().CargarDataPedidosEC("{\"c1\":3,\"order_number\":" + otro + ",\"fin\":1}"));
            Assert.Null(Pedido(otro, "idpedido"));
        }

        [Fact]
        public void LineaDelPedidoDeLaTiendaGuardaSuImporteIgvYDescuento()
        {
            string numero = (DateTime.Now.Ticks % 100000000 + 2).ToString();
            string pedido = "{\"order_number\":" + numero + ",\"currency\":\"PEN\",\"taxes_included\":false,\"total_price\":\"112.10\",\"total_tax\":\"17.10\"," +
                            "\"line_items\":[{\"sku\":\"1000100001\",\"quantity\":2,\"price\":\"50.00\",\"total_discount\":\"5.00\",\"tax_lines\":[{\"price\":\"17.10\",\"rate\":0.18}]}]}";
            new CargarDataSoluFlexMQ().CargarDataPedidosEC(pedido);
            // The line as PedidosEdit keeps it (amount, IGV, total with it); Facturar Pedidos bills 5 % off and adds the IGV ("S").
            Assert.Equal("95.00/17.10/112.10/5.0000/S", Pedido(numero, "(SELECT d.importe || '/' || d.importe_impuesto || '/' || d.importe_total || '/' || d.porcentaje_descuento FROM pedido_detalle d WHERE d.idpedido = pedido.idpedido) || '/' || flag_precio_imponible"));
        }

        [Fact]
        public void PedidoDeLaTiendaConPlazoTomaLaFormaDePagoDeSusDias()
        {
            string numero = (DateTime.Now.Ticks % 100000000 + 4).ToString();
            new CargarDataSoluFlexMQ().CargarDataPedidosEC("{\"order_number\":" + numero + ",\"currency\":\"PEN\",\"total_price\":\"59.00\",\"payment_terms\":{\"due_in_days\":30}," +
                                                         "\"line_items\":[{\"sku\":\"1000100001\",\"quantity\":1,\"price\":\"59.00\"}]}");
            // Net 30 on the web is CREDITO 30 DIAS (it was always 001, CONTADO).
            Assert.Equal("003", Pedido(numero, "codigo_forpag"));
        }

        [Fact]
        public void PedidoDeLaTiendaSinLineasNoSeCargaYQuedaEnLaBandeja()
        {
            string numero = (DateTime.Now.Ticks % 100000000 + 3).ToString();
            Assert.ThrowsAny<Exception>(() => new CargarDataSoluFlexMQ().CargarDataPedidosEC("{\"order_number\":" + numero + ",\"total_price\":\"0.00\",\"line_items\":[]}"));
            Assert.Null(Pedido(numero, "idpedido"));
        }
    }
}
