/*
 * Integration tests that start each queue consumer against the running broker, publish messages to
 * its queue and then check the rows saved for them. Every test empties its queue with Vaciar
 * before starting the consumer and calls salir once its rows are read. Messages are built so that
 * each value sits at the comma position the consumers read it from.
 */
using System;
using System.Linq;
using System.Threading;
using RabbitMQ;
using TelviZo.BusinessEntities;
using Xunit;
using static RabbitMQTests.Servicios;

namespace RabbitMQTests
{
    /// <summary>The 008 downloads against the running broker and torberio_queue.QUEUE_MQ (one class: they share queues).</summary>
    public class ConsumidoresTests
    {
        /// <summary>Text whose comma n ends the field valor[n] (the consumers read fields by position).</summary>
        static string Posiciones(params (int n, string valor)[] campos) =>
            "{" + string.Concat(Enumerable.Range(1, 16).Select(i => "\"c" + i + "\":" + (campos.FirstOrDefault(c => c.n == i).valor ?? "\"x\"") + ",")) + "\"fin\":1}";

        /// <summary>
        /// Builds a sale message; the Venta tests look its saved rows up by "31" followed by the
        /// document number.
        /// </summary>
        static string Venta(string numero, string identidad) =>
            "{\"Codigo_Documento\":\"03\",\"Numero_Serie\":1,\"Numero_Documento\":" + numero + ",\"Idpersona\":7,\"Maquina_creacion\":\"CAJA-07\",\"idSucursal\":4,\"Identidad\":\"" + identidad + "\"}";

        [Fact]
        public void PedidoAbiertoYCerradoSeGuardanYSalirDejaDeConsumir()
        {
            const string cola = "pedidos_down_dev";
            Vaciar(cola);
            var mq = new DescargarColaMQPedidos();
            // The machine name given here is what the saved rows carry in MAQUINA, checked as
            // CAJA-01 below.
            mq.downQueue(cola, ConexionMQ, "CAJA-01", false);
            // cerrado is abierto with a trailing 1, so the two ids differ while both come from the
            // same fresh value.
            string abierto = Unico(), cerrado = abierto + "1";
            // This yields {"c1":3,"c2":<abierto>,…,"c12":41,…,"c16":0,"fin":1}, with "x" in every
            // field not given; the second message differs only in its id and in field 16 (1
            // instead of 0).
            Publicar(cola, Posiciones((1, "3"), (2, abierto), (12, "41"), (16, "0")));
            Publicar(cola, Posiciones((1, "3"), (2, cerrado), (12, "41"), (16, "1")));

            var a = Filas(cola, abierto).Rows[0];
            var c = Filas(cola, cerrado).Rows[0];
            Assert.Equal(new object[] { "26", "5", "1", "3", "41", "CAJA-01" }, new[] { a["estado"], a["tipo"], a["idqueue"], a["IDECOMMERCE"], a["idpersona"], a["MAQUINA"] });
            // Only the length of IDHASH is pinned, not its value.
            Assert.Equal(32, a["IDHASH"].ToString().Length);
            // The order sent with field 16 = 1 is expected with other estado and tipo values and
            // no fechaproceso.
            Assert.Equal(new object[] { "09", "3", DBNull.Value }, new[] { c["estado"], c["tipo"], c["fechaproceso"] });

            mq.salir(cola);
            // After salir a new message must stay in the queue: 1.5 s later exactly one message is
            // counted, showing the consumer no longer takes deliveries.
            Publicar(cola, Posiciones((2, Unico())));
            Thread.Sleep(1500);
            Assert.Equal(1u, Mensajes(cola));
        }

        [Theory]
        [InlineData("guias_slx_dev")]
        [InlineData("parte_entrada_slx_dev")]
        public void GuiaOParteRepetidaSeMarcaPorSuHash(string cola)
        {
            Vaciar(cola);
            // Both consumers expose salir with the same signature, so it is kept as a delegate and
            // the rest of the test is shared.
            Func<string, bool> salir;
            if (cola.StartsWith("guias"))
            {
                var g = new DescargarColaMQGuias();
                g.downQueue(cola, ConexionMQ, "CAJA-01", false);
                salir = g.salir;
            }
            else
            {
                var p = new DescargarColaMQParteEntrada();
                p.downQueue(cola, ConexionMQ, "CAJA-01", false);
                salir = p.salir;
            }
            // The same text is published twice; field 15 carries the idorder the rows are found
            // by, and fields 13 and 14 carry the 2 and 0 later expected in group and IDECOMMERCE.
            string idorder = Unico(), texto = Posiciones((13, "2"), (14, "0"), (15, idorder));
            Publicar(cola, texto);
            Publicar(cola, texto);

            var filas = Filas(cola, idorder, 2);
            salir(cola);
            // The repeat is still saved as a second row and is told apart only by estado, 26
            // against 09.
            Assert.Equal(new[] { "09/3/2/0", "26/2/2/0" }, filas.Rows.Cast<System.Data.DataRow>().Select(r => r["estado"] + "/" + r["tipo"] + "/" + r["group"] + "/" + r["IDECOMMERCE"]));
        }

        [Fact]
        public void GuiaEnviadaLlegaConSuIdorderYGrupo()
        {
            const string cola = "guias_slx_dev";
            Vaciar(cola);
            var mq = new DescargarColaMQGuias();
            mq.downQueue(cola, ConexionMQ, "SERVIDOR", false);
            string idorder = Unico();
            // The idorder is sent both in the Glosa and as idorder + ",2", and two rows are
            // expected for it.
            new EnviarColaMQ().sendQueue(cola, new Kardex_BE { Glosa = "Transf. Nro: " + idorder }, idorder + ",2", ConexionMQ, "", "CAJA-01");

            // Sorting by idqueue makes the expected order, 1 then 2, independent of how the rows
            // come back; row 1 holds the message text with the Glosa.
            var filas = Filas(cola, idorder, 2).Rows.Cast<System.Data.DataRow>().OrderBy(r => r["idqueue"].ToString()).ToList();
            mq.salir(cola);
            Assert.Equal(new[] { "1/09/3/2", "2/42/1/2" }, filas.Select(r => r["idqueue"] + "/" + r["estado"] + "/" + r["tipo"] + "/" + r["group"]));
            Assert.Contains("Transf. Nro: " + idorder, filas[0]["txt"].ToString());
        }

        [Fact]
        public void PedidoDeTiendaEnLineaSeGuardaConSuTienda()
        {
            const string cola = "eco_shopify.16.pedidos_down";
            Vaciar(cola);
            var mq = new DescargarColaMQPedidosEC();
            mq.downQueue(cola, ConexionMQ, "SERVIDOR", false);
            // Ticks modulo 10^9 keep the number to nine digits and change it from run to run:
            // 638400000123456789 ticks gives 123456789.
            string numero = (DateTime.Now.Ticks % 1000000000).ToString();
            Publicar(cola, "{\"id\":5012345678901,\"order_number\":" + numero + ",\"line_items\":[]}");

            var p = Filas(cola, numero).Rows[0];
            mq.salir(cola);
            // The 16 expected in IDECOMMERCE matches the 16 in the queue name; group stays null.
            Assert.Equal(new object[] { "09", "3", "16", DBNull.Value }, new[] { p["estado"], p["tipo"], p["IDECOMMERCE"], p["group"] });
        }

        [Fact]
        public void VentaSeGuardaConLosDatosDelMensaje()
        {
            const string cola = "venta_asincrona_slx_dev";
            Vaciar(cola);
            var mq = new DescargarColaVentas();
            mq.downQueue(cola, ConexionMQ, "SERVIDOR", false);
            string numero = (DateTime.Now.Ticks % 1000000000).ToString();
            Publicar(cola, Venta(numero, "TDA4"));

            var v = Filas(cola, "31" + numero).Rows[0];
            mq.salir(cola);
            // Idpersona, Maquina_creacion, idSucursal and Identidad from the message are expected
            // in idpersona, MAQUINA, IDMESSAGE and destination.
            Assert.Equal(new object[] { "09", "3", "7", "CAJA-07", "4", "TDA4" }, new[] { v["estado"], v["tipo"], v["idpersona"], v["MAQUINA"], v["IDMESSAGE"], v["destination"] });
        }

        [Fact]
        public void VentaPorExchangeNoRepiteUnIdorderGuardado()
        {
            const string cola = "venta_asincrona_slx_dev";
            Vaciar(cola);
            var mq = new DescargarColaVentasExchange();
            // This consumer also takes "M1", and every message below is published with "M1".
            mq.downQueue(cola, ConexionMQ, "SERVIDOR", "M1", false);
            string numero = (DateTime.Now.Ticks % 1000000000).ToString(), otro = numero + "1";
            Publicar(cola, Venta(numero, "TDA4"), "M1");
            Publicar(cola, Venta(numero, "TDA5"), "M1");
            Publicar(cola, Venta(otro, "TDA4"), "M1");

            // Waiting for the row of otro, published last, before calling salir gives the two
            // earlier messages time to be handled.
            Filas(cola, "31" + otro);
            mq.salir(cola);
            var filas = Filas(cola, "31" + numero);
            // Only the first message for numero is kept; the TDA5 one with the same idorder adds
            // no row.
            Assert.Equal("TDA4", Assert.Single(filas.Rows.Cast<System.Data.DataRow>())["destination"]);
        }

        [Fact]
        public void ValidacionesTomanSusMensajesYLaRespuestaLlenaElBE()
        {
            string server = "valida_doc_vta_up_slx_dev", tda = "valida_doc_vta_down_slx_dev", rpta = "valida_doc_vta_rpta_slx_dev";
            // Queue names carry the M1 prefix and, on the store side, branch 4, the same values
            // passed to the consumers below.
            Vaciar("M1." + server);
            Vaciar("M1.4." + tda);
            Vaciar("M1.4." + rpta);
            var s = new DescargarColaValidarServer();
            s.downQueue(server, "M1", ConexionMQ, "SERVIDOR", "_dev", false);
            var t = new DescargarColaValidarTda();
            t.downQueue(tda, "M1", 4, ConexionMQ, "CAJA-07", "_dev", false);
            var be = new DocumentoVentaAsincrono_BE.VALIDA_DOC_VTA_UPBE();
            var r = new DescargarColaValidarRespuesta();
            r.downQueue(rpta, "M1", be, 4, false);

            const string valida = "{\"IDORDER\":\"03125\",\"IDSUCURSAL\":4,\"NUMERO_SERIE\":1,\"NUMERO_DOCUMENTO\":25,\"CODIGO_DOCUMENTO\":\"03\"}";
            Publicar("M1." + server, valida);
            // A message that isn't JSON also goes to the server queue, which must still end empty.
            Publicar("M1." + server, "no es json");
            Publicar("M1.4." + tda, valida);
            Publicar("M1.4." + rpta, valida);

            // The response consumer must fill the BE it was given from the validation text.
            Assert.True(Esperar(() => be.IDORDER == "03125" && be.NUMERO_DOCUMENTO == 25));
            Assert.True(Esperar(() => Mensajes("M1." + server) + Mensajes("M1.4." + tda) == 0));
            s.salir(server, "M1");
            t.salir(tda);
            r.salir(rpta);
        }
    }
}
