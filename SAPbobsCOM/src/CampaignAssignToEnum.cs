/*
 * A two-member COM enum without explicit values, so catUser is 0 and catEmployee 1.
 */
using System.Runtime.InteropServices;

namespace SAPbobsCOM {
    
    
    /// <summary>
    ///The CampaignAssignToEnum enum.</summary>
    [GuidAttribute("6C39DC1C-F1F8-4446-AF4D-82E849FFD3FA")]
    public enum CampaignAssignToEnum {

        catUser,
        
        catEmployee,
    }
}
