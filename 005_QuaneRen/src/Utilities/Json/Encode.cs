/*
 * Converts objects of type T to and from JSON text with DataContractJsonSerializer, using UTF-8
 * for the bytes in both directions.
 */
using System.IO;
using System.Runtime.Serialization.Json;
using System.Text;

namespace QuaneRen.Utilities.Json
{
    public class Encode<T>
    {
        public string ObjectToJson(T obj)
        {
            MemoryStream memoryStream = new MemoryStream();
            // A new serializer is built on each call, so an Encode<T> instance holds no state
            // between calls.
            DataContractJsonSerializer json = new DataContractJsonSerializer(typeof(T));
            json.WriteObject(memoryStream, obj);
            byte[] bytes = memoryStream.ToArray();
            memoryStream.Close();
            return Encoding.UTF8.GetString(bytes, 0, bytes.Length);
        }

        public T JsonToObject(string json)
        {
            MemoryStream memoryStream = new MemoryStream(Encoding.UTF8.GetBytes(json));
            DataContractJsonSerializer serializer = new DataContractJsonSerializer(typeof(T));
            // ReadObject throws a SerializationException when the text is not valid JSON for T.
            T obj = (T)serializer.ReadObject(memoryStream);
            memoryStream.Close();
            return obj;
        }
    }
}
