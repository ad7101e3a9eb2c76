/*
 * Checks how EntityMapper copies the current row of an IDataReader onto an HClienteBE. A DBNull
 * column leaves the property's existing value, and a column with no matching property is skipped.
 * A column whose type doesn't fit the property throws an Exception whose message is the column
 * name.
 */
using System;
using System.Data;
using BRITELIX;
using SPMDL;
using Xunit;

namespace CSharpTests
{
    public class EntityMapperTests
    {
        static IDataReader Row(DataTable table)
        {
            var reader = table.CreateDataReader();
            // Read puts the reader on its only row before the mapper gets it; without it there is
            // no current row to copy from.
            reader.Read();
            return reader;
        }

        [Fact]
        public void NullColumnsKeepValuesAndUnknownColumnsAreIgnored()
        {
            var table = new DataTable();
            table.Columns.Add("IdCliente", typeof(int));
            table.Columns.Add("vcRazonSocial", typeof(string));
            table.Columns.Add("ColumnaSinPropiedad", typeof(string));
            table.Rows.Add(7, DBNull.Value, "x");
            var cliente = new HClienteBE { vcRazonSocial = "antes" };

            new EntityMapper(Row(table), cliente).FillEntity();

            Assert.Equal(7, cliente.IdCliente);
            Assert.Equal("antes", cliente.vcRazonSocial);
        }

        [Fact]
        public void TypeMismatchThrowsWithTheColumnName()
        {
            var table = new DataTable();
            table.Columns.Add("IdCliente", typeof(string));
            table.Rows.Add("siete");

            var error = Assert.Throws<Exception>(() => new EntityMapper(Row(table), new HClienteBE()).FillEntity());
            Assert.Equal("IdCliente", error.Message);
        }
    }
}
