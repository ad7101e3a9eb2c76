using System;
using System.Collections.Generic;
using System.Configuration;
using RabbitMQ.Client;
using RabbitMQ.Client.Events;

namespace RabbitMQ
{
    public delegate void onReceiveMessage(byte[] message);

    /// <summary>
    /// The broker's address: appSettings RabbitMQ_Host (default localhost), RabbitMQ_Port,
    /// RabbitMQ_User and RabbitMQ_Password (default guest/guest).
    /// </summary>
    public static class Broker
    {
        public static IConnection Conectar()
        {
            var s = ConfigurationManager.AppSettings;
            var factory = new ConnectionFactory
            {
                HostName = s["RabbitMQ_Host"] ?? "localhost",
                Port = int.TryParse(s["RabbitMQ_Port"], out int port) ? port : AmqpTcpEndpoint.UseDefaultPort,
                UserName = s["RabbitMQ_User"] ?? "guest",
                Password = s["RabbitMQ_Password"] ?? "guest"
            };
            return factory.CreateConnection();
        }
    }

    /// <summary>
    /// Consumes one durable queue: each message goes to onMessageReceived and is acknowledged when
    /// the handler returns; a message whose handler throws is rejected without requeue.
    /// Built with estado true it starts nothing and closes the consumers this process has open on
    /// the same queue (that is how salir stops a download).
    /// </summary>
    public class Consumer
    {
        static readonly Dictionary<string, List<Consumer>> abiertos = new Dictionary<string, List<Consumer>>();

        protected readonly string queueName;
        readonly string clave;
        IConnection connection;
        IModel model;

        public event onReceiveMessage onMessageReceived;

        public Consumer(string queue, bool estado) : this(queue, queue, estado) { }

        protected Consumer(string queue, string clave, bool estado)
        {
            queueName = queue;
            this.clave = clave;
            if (estado)
                Cerrar(clave);
        }

        public bool EstadoConexion => connection != null && connection.IsOpen;

        public void StartConsuming()
        {
            connection = Broker.Conectar();
            model = connection.CreateModel();
            Declarar(model);
            model.BasicQos(0, 1, false);
            var consumer = new EventingBasicConsumer(model);
            consumer.Received += (sender, e) =>
            {
                try
                {
                    Recibir(e.Body.ToArray());
                    model.BasicAck(e.DeliveryTag, false);
                }
                catch (Exception)
                {
                    model.BasicReject(e.DeliveryTag, false);
                }
            };
            model.BasicConsume(queueName, false, consumer);
            lock (abiertos)
            {
                if (!abiertos.ContainsKey(clave)) abiertos[clave] = new List<Consumer>();
                abiertos[clave].Add(this);
            }
        }

        protected virtual void Declarar(IModel channel)
        {
            channel.QueueDeclare(queueName, true, false, false, null);
        }

        protected virtual void Recibir(byte[] body)
        {
            onMessageReceived?.Invoke(body);
        }

        static void Cerrar(string clave)
        {
            List<Consumer> lista;
            lock (abiertos)
            {
                if (!abiertos.TryGetValue(clave, out lista)) return;
                abiertos.Remove(clave);
            }
            foreach (var c in lista)
                c.connection.Close();
        }
    }

    /// <summary>Consumes queue bound to the direct exchange given (routing key: the queue's name).</summary>
    public class ConsumerExchange : Consumer
    {
        readonly string exchange;

        public ConsumerExchange(string queue, string exchange, bool estado) : base(queue, exchange + "/" + queue, estado)
        {
            this.exchange = exchange;
        }

        protected override void Declarar(IModel channel)
        {
            base.Declarar(channel);
            channel.ExchangeDeclare(exchange, ExchangeType.Direct, true, false, null);
            channel.QueueBind(queueName, exchange, queueName, null);
        }
    }

    /// <summary>Server side of a queue kept per brand: consumes "{marca}.{queue}".</summary>
    public class ConsumerServer : Consumer
    {
        public ConsumerServer(string queue, string cod_marca, bool estado) : base(cod_marca + "." + queue, estado) { }
    }

    /// <summary>Store side of a queue kept per brand and branch: consumes "{marca}.{idsucursal}.{queue}".</summary>
    public class ConsumerTda : Consumer
    {
        public ConsumerTda(string queue, string cod_marca, int idsucursal, bool estado)
            : base(cod_marca + "." + idsucursal + "." + queue, estado) { }
    }

    /// <summary>
    /// Store side of the answers to a store's queue ("{marca}.{idsucursal}.{queue}"): each answer
    /// (JSON) is written onto the object BE given, which then holds the last answer received.
    /// </summary>
    public class ConsumerRespuesta : ConsumerTda
    {
        public object BE;

        public ConsumerRespuesta(string queue, string cod_marca, object BE, int idsucursal, bool estado)
            : base(queue, cod_marca, idsucursal, estado)
        {
            this.BE = BE;
        }

        protected override void Recibir(byte[] body)
        {
            Newtonsoft.Json.JsonConvert.PopulateObject(System.Text.Encoding.UTF8.GetString(body).Replace("&nbsp;", " "), BE);
            base.Recibir(body);
        }
    }
}
