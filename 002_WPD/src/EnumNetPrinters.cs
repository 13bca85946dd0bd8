using Microsoft.Win32;

namespace WPD
{
    // The user's network printer connections, kept by Windows as subkeys named ",,server,printer"
    // under HKEY_CURRENT_USER\Printers\Connections.
    class EnumNetPrinters
    {
        // The server of the first connection, null when there is none.
        public string serverAddress
        {
            get
            {
                using (RegistryKey connections = Registry.CurrentUser.OpenSubKey(@"Printers\Connections"))
                {
                    if (connections == null)
                        return null;
                    foreach (string name in connections.GetSubKeyNames())
                    {
                        string[] parts = name.Split(',');
                        if (parts.Length > 3 && parts[2] != "")
                            return parts[2];
                    }
                    return null;
                }
            }
        }
    }
}
