using System;
using System.Collections.Generic;
using System.Configuration;
using System.Data.SqlClient;
using System.Globalization;
using System.Linq;
using Newtonsoft.Json.Linq;
using TelviZo.BusinessEntities;
using TelviZo.BusinessLogic;

namespace RabbitMQ
{
    /// <summary>
    /// Loads into this company's data what the trays took from QUEUE_MQ: a transfer guide with its stock
    /// receipt (guias_slx / parte_entrada_slx, Kardex_BE as EnviarColaMQ.sendQueue sent them), and an
    /// online store's order (eco_shopify.*.pedidos_down, the store's order JSON, with line_items) as a Pedidos_BE
    /// of the store its queue row names.
    /// </summary>
    public class CargarDataSoluFlexMQ
    {
        public void CargarDataGuias(string guia, string parteEntrada)
        {
            if (Kardex_BL.Nuevo(Datos(guia).ToObject<Kardex_BE>(), Datos(parteEntrada).ToObject<Kardex_BE>(), null, null, null) <= 0)
                throw new Exception("No se registró la guía");
        }

        public void CargarDataPedidosEC(string txt)
        {
            var o = JObject.Parse(txt.Replace("&nbsp;", " "));
            // A message without lines is no order: the tray leaves it unprocessed (09) and reports it.
            if (o["line_items"]?.HasValues != true)
                throw new Exception("El mensaje no es un pedido de la tienda en línea con productos");
            var cliente = o["customer"] ?? new JObject();
            var envio = o["shipping_address"] ?? new JObject();
            decimal total = Num(o["total_price"]), impuesto = Num(o["total_tax"]);
            string documento = (string)(o["billing_address"] ?? new JObject())["company"];
            bool incluido = (bool?)o["taxes_included"] == true;
            var be = new Pedidos_BE
            {
                IDEMPRESA = Entero(ConfigurationManager.AppSettings["idempresa"]),
                IDSUCURSAL = Entero(ConfigurationManager.AppSettings["idsucursal"]),
                FECHA = (DateTime?)o["created_at"] ?? DateTime.Now,
                IDECOMMERCE = Tienda(txt),
                IDORDER = (int?)o["order_number"] ?? 0,
                ORDEN_CLIENTE = (string)o["name"],
                CODIGO_MONEDA = (string)o["currency"] == "PEN" ? "01" : "02",
                IMPORTE_TOTAL = total,
                IMPORTE_IMPUESTO = impuesto,
                IMPORTE_NETO = total - impuesto,
                IMPORTE_DESCUENTO = Num(o["total_discounts"]),
                COMENTARIO = (string)o["note"],
                NOM_CONTACTO = ((string)cliente["first_name"] + " " + (string)cliente["last_name"]).Trim(),
                EMAIL_CONTACTO = (string)o["email"] ?? (string)cliente["email"],
                NRO_TELEFONO = (string)o["phone"] ?? (string)envio["phone"],
                DIRECCION_ENTREGA = ((string)envio["address1"] + " " + (string)envio["city"]).Trim(),
                PAYMENT_GATEWAY = (string)o["gateway"],
                IDPEDIDO_TIPO = Primero(new Pedidos_BL().listarTodosTipo().Select("descripcion = 'E-COMMERCE'"), "idpedido_tipo"),
                IDPERSONA = Cliente(documento),
                // Paid on the web (cash) unless the store gives payment terms (the term of as many days); invoiced (factura) to a RUC of 11 digits, else a receipt (boleta).
                CODIGO_FORPAG = Primero(FormaPagoBL.listarTodos().Select("nro_dias = " + ((int?)(o["payment_terms"] as JObject)?["due_in_days"] ?? 0)), "codigo_forpag", "001"),
                CODIGO_DOCUMENTO_GENERAR = (documento ?? "").Trim().Length == 11 ? "001" : "002",
                // Facturar Pedidos adds the IGV to the prices ("S") unless the store's prices include it ("N").
                FLAG_PRECIO_IMPONIBLE = incluido ? "N" : "S",
                IDALMACEN = Primero(Almacen_BL.Lista_CB_Externo(false, " a.almacen like '% on web%' AND A.IDALMACEN IN ( SELECT X1.IDALMACEN FROM M_SUCURSALES X1 WITH (NOLOCK) WHERE X1.IDTIPO_SUCURSAL = 9 ) ", 0).Select(), "idalmacen"),
                Detalles = new List<Pedidos_BE.DetalleBE>()
            };
            int secuencia = 0;
            foreach (var l in o["line_items"])
            {
                decimal cantidad = Num(l["quantity"]), precio = Num(l["price"]), descuento = Num(l["total_discount"]);
                decimal igv = (l["tax_lines"] ?? new JArray()).Sum(t => Num(t["price"]));
                be.Detalles.Add(new Pedidos_BE.DetalleBE
                {
                    SECUENCIA = ++secuencia,
                    CODIGO_PRODUCTO = (string)l["sku"],
                    PRODUCTO = (string)l["title"],
                    CANTIDAD = cantidad,
                    PRECIO_UNITARIO = precio,
                    PRECIO_PUBLICO = precio,
                    DESCUENTO = descuento,
                    // As PedidosEdit keeps a line: the amount in the prices' terms, its IGV and the total with it;
                    // Facturar Pedidos bills the discount through its percentage.
                    PORCENTAJE_DESCUENTO = cantidad * precio == 0 ? 0 : descuento * 100 / (cantidad * precio),
                    IMPORTE = cantidad * precio - descuento,
                    IMPORTE_IMPUESTO = igv,
                    IMPORTE_TOTAL = cantidad * precio - descuento + (incluido ? 0 : igv),
                    IDEMPRESA = be.IDEMPRESA
                });
            }
            if (!new Pedidos_BL().nuevo(be))
                throw new Exception("No se registró el pedido " + be.ORDEN_CLIENTE);
        }

        /// <summary>The object sent: the "data" of sendQueue's header, or the whole text.</summary>
        static JToken Datos(string txt)
        {
            var o = JObject.Parse(txt);
            return o["data"] ?? o;
        }

        /// <summary>The store of the order: IDECOMMERCE of the QUEUE_MQ row that DescargarColaMQPedidosEC stored with this text.</summary>
        static int Tienda(string txt)
        {
            using (var cn = new SqlConnection(General.ConexionMQ()))
            using (var cmd = new SqlCommand("SELECT TOP 1 IDECOMMERCE FROM QUEUE_MQ WHERE IDHASH = @IDHASH AND idqueue = '1' ORDER BY secuencial DESC", cn))
            {
                cmd.Parameters.AddWithValue("@IDHASH", DescargarColaMQPedidosEC.Hash(txt));
                cn.Open();
                return Entero(Convert.ToString(cmd.ExecuteScalar()));
            }
        }

        /// <summary>The web order's type (E-COMMERCE, which the orders screen lists it under) and warehouse (ALMACEN ON WEB of the web branch, which Facturar Pedidos lists).</summary>
        static int Primero(System.Data.DataRow[] filas, string campo) => filas.Length == 0 ? 0 : Convert.ToInt32(filas[0][campo]);

        static string Primero(System.Data.DataRow[] filas, string campo, string ninguno) => filas.Length == 0 ? ninguno : Convert.ToString(filas[0][campo]);

        /// <summary>The customer whose document (DNI/RUC) the order's billing company gives, else the one "various" customer.</summary>
        static int Cliente(string documento)
        {
            int id = string.IsNullOrWhiteSpace(documento) ? 0 : Persona_BL.Obtener_IdPersona(1, "N", "", documento.Trim());
            return id != 0 ? id : Persona_BL.Obtener_IdPersona(1, "S", "", "");
        }

        static decimal Num(JToken t) => t == null ? 0 : decimal.Parse((string)t, CultureInfo.InvariantCulture);

        static int Entero(string s) => int.TryParse(s, out int n) ? n : 0;
    }
}
