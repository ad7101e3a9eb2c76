using System;
using System.Text;
using RabbitMQ.Client;

namespace RabbitMQ
{
    /// <summary>
    /// Publishes persistent messages to a durable queue, directly or, when an exchange is given,
    /// through that direct exchange with the queue's name as routing key (as ConsumerExchange binds it).
    /// </summary>
    public class Producer : IDisposable
    {
        readonly string queueName;
        readonly string exchange;
        readonly IConnection connection;
        readonly IModel model;

        public Producer(string queue) : this(queue, "") { }

        public Producer(string queue, string exchange)
        {
            queueName = queue;
            this.exchange = exchange ?? "";
            connection = Broker.Conectar();
            model = connection.CreateModel();
            model.QueueDeclare(queueName, true, false, false, null);
            if (this.exchange != "")
            {
                model.ExchangeDeclare(this.exchange, ExchangeType.Direct, true, false, null);
                model.QueueBind(queueName, this.exchange, queueName, null);
            }
        }

        public void SendMessage(byte[] message)
        {
            var props = model.CreateBasicProperties();
            props.Persistent = true;
            model.BasicPublish(exchange, queueName, props, message);
        }

        public void SendMessage(string message)
        {
            SendMessage(Encoding.UTF8.GetBytes(message));
        }

        public void Dispose()
        {
            connection.Close();
        }
    }
}
