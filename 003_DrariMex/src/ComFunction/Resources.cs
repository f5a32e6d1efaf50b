/*
 * Reads the resource list from the SOAP service and flattens it into one delimited string for
 * OnResourcesRecieved listeners. Execute is private and only ExecuteThread reaches it, and
 * ExecuteThread discards the return value, so the event is the only output. Errors from the call
 * go to OnFeil with an empty external id. In that case the success event is skipped.
 */
using System;
using DrariMex.Proxy.BokaDoktorn;
using DrariMex.ComObjects;
using System.ServiceModel;

namespace DrariMex.ComFunction
{
    internal class Resources
    {
        private ComObject comObject;

        internal delegate void ResourcesRecieved(string resources);
        internal delegate void Feil(string message, string eksternId);

        internal event ResourcesRecieved OnResourcesRecieved;
        internal event Feil OnFeil;

        protected void FireResourcesRecieved(string resources)
        {
            if (OnResourcesRecieved != null)
                OnResourcesRecieved(resources);
        }

        protected void FireFeil(string message)
        {
            if (OnFeil != null)
                OnFeil(message, "");
        }

        public Resources() 
        {
        }
        public Resources(ComObject comObject)
        {
            ComObject = comObject;
        }

        internal ComObject ComObject { get { return comObject; } set { comObject = value; } }

        /// <summary>
        /// Returns "" when the call failed or the service returned null.
        /// </summary>
        private string Execute()
        {
            if (ComObject == null)
            {
                throw new ArgumentException("UserObject parameter missing", "UserObject");
            }

            if (ComObject.ServerAdress.Length < 5)
            {
                throw new ArgumentException("ServerAdress parameter missing", "serverAdress");
            }

            ResourceTransfer[] resources=null;
            bool Fel = false;
            try
            {
                using (SurgeryServicesSoapClient client = new SurgeryServicesSoapClient(Common.Binding("SurgeryServicesSoap", ComObject.ServerAdress), Common.Endpoint(ComObject.ServerAdress)))
                {
                    resources = client.GetResources(ComObject.Uid, ComObject.Pwd);
                }
            }
            catch (Exception ex)
            {
                FireFeil(ex.Message + Environment.NewLine + ex.InnerException);
                Fel = true;
            }


            string resourcesString="";
            if (resources != null)
            {
                foreach (ResourceTransfer r in resources)
                {
                    // A separator goes only between entries: ids 1 and 2 named "X" and "Y" give
                    // "1,X;2,Y".
                    if (resourcesString.Length > 0)
                    {
                        resourcesString += ";";
                    }
                    // Names are escaped so they cannot break the format: id 7 named "Room A, east;
                    // 2" becomes "7,Room A% east¤ 2".
                    resourcesString += r.Id.ToString() + "," + r.Name.Replace(',', '%').Replace(';', '¤');
                }
            }
            // After a successful call that returned null, listeners still receive an empty string.
            if(!Fel)
                FireResourcesRecieved(resourcesString);

            return resourcesString;
        }

        internal void ExecuteThread()
        {
            Execute();
        }

 
    }
}
