using System.IO;
using System.Runtime.Serialization;

namespace QuaneRen.Extensions
{
    public static class ObjectExtentions
    {
        public static T Clone<T>(this T source)
        {
            var serializer = new DataContractSerializer(typeof(T));
            using (var stream = new MemoryStream())
            {
                serializer.WriteObject(stream, source);
                stream.Seek(0, SeekOrigin.Begin);
                return (T)serializer.ReadObject(stream);
            }
        }

        /// <summary>
        /// Null-safe alternative, if source is null, then default value is returned, else the source
        /// </summary>
        public static T Nz<T>(this T source, T defaultValue)
        {
            if (source == null)
            {
                return defaultValue;
            }

            return source;
        }
    }
}
