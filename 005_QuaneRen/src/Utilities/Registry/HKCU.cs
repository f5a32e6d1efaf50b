/*
 * Reads and writes values under HKEY_CURRENT_USER. ReadKey returns null when either the subkey or
 * the value is missing.
 */
using System;
using Microsoft.Win32;
using System.Security.AccessControl;

namespace QuaneRen.Utilities.Registry
{
    internal class HKCU
    {
        public static object ReadKey(string keyPath, string keyName)
		{
			using (RegistryKey pKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey(keyPath, RegistryKeyPermissionCheck.ReadSubTree, RegistryRights.ExecuteKey))
			{
				return pKey == null ? null : pKey.GetValue(keyName, null);
			}
		}
		public static void StoreKey(string keyPath, string keyName, object key)
		{
			string currentUser = Environment.UserDomainName + "\\" + Environment.UserName;
			RegistrySecurity security = new RegistrySecurity();
			RegistryAccessRule rule = new RegistryAccessRule(currentUser, RegistryRights.FullControl, 
                InheritanceFlags.ContainerInherit, PropagationFlags.None, AccessControlType.Allow);
			security.AddAccessRule(rule);			

			using(RegistryKey pKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey(keyPath, RegistryKeyPermissionCheck.ReadWriteSubTree, security))
			{
                pKey.SetValue(keyName, key);
                pKey.Flush();
			}

		}

    }
}
