// Stand-in for the Windows Installer automation object ("WindowsInstaller.Installer"), a host
// service that this machine lacks. It answers ProductState and ProductInfo from a table of
// installed products, which is empty unless a caller adds one.
using System.Collections.Generic;
using System.Runtime.InteropServices;

namespace WindowsInstaller
{
    [ProgId("WindowsInstaller.Installer")]
    public class Installer
    {
        private class Product
        {
            public int State;
            public Dictionary<string, string> Info;
        }

        private static readonly Dictionary<string, Product> installed = new Dictionary<string, Product>();

        /// <summary>Registers an installed product with its state and its property values.</summary>
        public static void AddProduct(string productCode, int state, Dictionary<string, string> info)
        {
            installed[productCode.ToUpperInvariant()] = new Product { State = state, Info = info };
        }

        /// <summary>The msiInstallState of the product; -1 (unknown) when it isn't installed.</summary>
        public int ProductState(string productCode)
        {
            Product p;
            return installed.TryGetValue(productCode.ToUpperInvariant(), out p) ? p.State : -1;
        }

        /// <summary>The product's property value; "" when the product or the property is unknown.</summary>
        public string ProductInfo(string productCode, string property)
        {
            Product p;
            string value;
            if (installed.TryGetValue(productCode.ToUpperInvariant(), out p) && p.Info.TryGetValue(property, out value))
                return value;
            return "";
        }
    }
}
