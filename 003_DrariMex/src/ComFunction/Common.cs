/*
 * Builds the WCF binding and endpoint that every service call in these classes uses, both taken
 * from a single server address string.
 */
using System;
using System.ServiceModel;


namespace DrariMex.ComFunction
{
    internal class Common
    {
        internal static BasicHttpBinding Binding(string name, string serverAdress)
        {
            BasicHttpBinding binding = new BasicHttpBinding();

            binding.Name = name;

            if (serverAdress.ToLower().StartsWith("https"))
            {
                binding.Security.Mode = BasicHttpSecurityMode.Transport;
            }
            else
            {
                binding.Security.Mode = BasicHttpSecurityMode.None;
            }

            return binding;
        }

        internal static EndpointAddress Endpoint(string serverAdress)
        {
            return new EndpointAddress(serverAdress);
        }
    }
}
