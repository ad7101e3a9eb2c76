using System;
using System.Collections.Generic;
using System.Configuration;
using System.Data.SqlClient;
using System.Globalization;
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
            if (o["line_items"] == null)
                throw new Exception("El mensaje no es un pedido de la tienda en línea");
            var cliente = o["customer"] ?? new JObject();
            var envio = o["shipping_address"] ?? new JObject();
            decimal total = Num(o["total_price"]), impuesto = Num(o["total_tax"]);
            string documento = (string)(o["billing_address"] ?? new JObject())["company"];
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
                // Paid on the web (cash); invoiced (factura) to a RUC of 11 digits, else a receipt (boleta).
                CODIGO_FORPAG = "001",
                CODIGO_DOCUMENTO_GENERAR = (documento ?? "").Trim().Length == 11 ? "001" : "003",
                IDALMACEN = Primero(Almacen_BL.Lista_CB_Externo(false, " a.almacen like '% on web%' AND A.IDALMACEN IN ( SELECT X1.IDALMACEN FROM M_SUCURSALES X1 WITH (NOLOCK) WHERE X1.IDTIPO_SUCURSAL = 9 ) ", 0).Select(), "idalmacen"),
                Detalles = new List<Pedidos_BE.DetalleBE>()
            };
            int secuencia = 0;
            foreach (var l in o["line_items"] ?? new JArray())
            {
                decimal cantidad = Num(l["quantity"]), precio = Num(l["price"]), descuento = Num(l["total_discount"]);
                be.Detalles.Add(new Pedidos_BE.DetalleBE
                {
                    SECUENCIA = ++secuencia,
                    CODIGO_PRODUCTO = (string)l["sku"],
                    PRODUCTO = (string)l["title"],
                    CANTIDAD = cantidad,
                    PRECIO_UNITARIO = precio,
                    PRECIO_PUBLICO = precio,
                    DESCUENTO = descuento,
                    IMPORTE_TOTAL = cantidad * precio - descuento,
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
