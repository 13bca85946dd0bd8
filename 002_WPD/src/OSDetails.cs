using System.Security.Principal;

namespace WPD
{
    // Facts about the running system that the installer checks before it starts.
    class OSDetails
    {
        // True when the current user is an administrator (under Mono: root).
        public bool admin
        {
            get { return new WindowsPrincipal(WindowsIdentity.GetCurrent()).IsInRole(WindowsBuiltInRole.Administrator); }
        }
    }
}
