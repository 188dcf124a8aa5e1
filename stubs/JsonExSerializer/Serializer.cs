// Stand-in for JsonExSerializer's Serializer: reads JSON text into an object of the type given to
// the constructor. The work is handed on to Json.NET (Newtonsoft.Json), which accepts the comma
// that 003's limpaJavaPais/limpaJavaUF leave before a closing brace when they strip the service's
// "class" member. Only what 003_TeltalixServiceDne calls is here.
using System;
using Newtonsoft.Json;

namespace JsonExSerializer
{
    public class Serializer
    {
        private readonly Type serializedType;

        public Serializer(Type type)
        {
            if (type == null) throw new ArgumentNullException("type");
            serializedType = type;
        }

        public object Deserialize(string input)
        {
            if (string.IsNullOrEmpty(input)) throw new ArgumentException("No JSON text to read.", "input");
            return JsonConvert.DeserializeObject(input, serializedType);
        }
    }
}
