/*
 * Plain data holder pairing an identifier with a value, both stored as text.
 */
namespace SOLLAZA
{
    public class cAdditionalMonetary
    {
        public string ID { get; set; }
        public string Valor { get; set; }
    }
}
