using System.Runtime.InteropServices;

namespace SAPbobsCOM
{
    /// <summary>
    ///The CoClass CampaignPartnerClass.</summary>
    [ComImport()]
    [TypeLibTypeAttribute(TypeLibTypeFlags.FCanCreate)]
    [ClassInterfaceAttribute(ClassInterfaceType.None)]
    [GuidAttribute("2167C74B-B692-4B1C-AE1E-721CA61EA8A1")]
    public class CampaignPartnerClass : ICampaignPartner, CampaignPartner
    {
        /// <summary>
        ///The ToXMLFile function.</summary>
        [DispId(1)]
        public virtual extern void ToXMLFile([In()][MarshalAs(UnmanagedType.BStr)] string bstrFileName);

        /// <summary>
        ///The ToXMLString function.</summary>
        [DispId(2)]
        [return: MarshalAsAttribute(UnmanagedType.BStr)]
        public virtual extern string ToXMLString();

        /// <summary>
        ///The GetXMLSchema function.</summary>
        [DispId(3)]
        [return: MarshalAsAttribute(UnmanagedType.BStr)]
        public virtual extern string GetXMLSchema();

        /// <summary>
        ///The FromXMLFile function.</summary>
        [DispId(4)]
        public virtual extern void FromXMLFile([In()][MarshalAs(UnmanagedType.BStr)] string bstrFileName);

        /// <summary>
        ///The FromXMLString function.</summary>
        [DispId(5)]
        public virtual extern void FromXMLString([In()][MarshalAs(UnmanagedType.BStr)] string bstrXML);
    }
}
