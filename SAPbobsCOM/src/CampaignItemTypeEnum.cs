/*
 * A three-member COM enum numbered implicitly: citItems 0, citLabel 1, citTravel 2.
 */
using System.Runtime.InteropServices;

namespace SAPbobsCOM {
    
    
    /// <summary>
    ///The CampaignItemTypeEnum enum.</summary>
    [GuidAttribute("22349874-A998-4197-8050-1896283429B6")]
    public enum CampaignItemTypeEnum {

        citItems,
        
        citLabel,
        
        citTravel,
    }
}
