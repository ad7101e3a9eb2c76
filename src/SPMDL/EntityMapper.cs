/*
 * Copies the current row of an open data reader onto a given entity by matching each column name
 * to a public instance property, leaving properties unset for columns holding database nulls, and
 * returns that same entity.
 */
using System;
using System.Data;
using System.Reflection;
using BRITELIX;

namespace SPMDL
{
    public class EntityMapper
    {
        private IDataReader dr;
        private BaseBE obj;
        public EntityMapper(IDataReader dr,BaseBE obj)
        {
            this.dr = dr;
            this.obj = obj;
        }

        public BaseBE FillEntity()
        {
            for (int i = 0; i < dr.FieldCount; i++) {
                try {
                    if (!dr.IsDBNull(i)) {
                        obj.GetType()
                            .GetProperty(dr.GetName(i), BindingFlags.Public | BindingFlags.Instance)
                            .SetValue(obj, dr.GetValue(i), null);
                    }
                } catch (NullReferenceException) {
                    // GetProperty returns null when no public property has the column's name, so
                    // SetValue throws NullReferenceException and that column is skipped.
                    continue;
                }
                catch
                {
                    throw new Exception(dr.GetName(i).ToString());
                }
            }
            
            return obj;
        }
    }
}
