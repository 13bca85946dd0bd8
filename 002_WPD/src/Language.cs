using System.Reflection;
using System.Resources;

namespace WPD
{
    // The installer's texts, from the bundled language resources WPD.Lang-<culture>.resources.
    class Language
    {
        public string GetString(string name, string lang_code)
        {
            ResourceManager resources = new ResourceManager("WPD.Lang-" + lang_code, Assembly.GetExecutingAssembly());
            return resources.GetString(name);
        }
    }
}
