/*
 * Defines five enums for the GoSpreadLib namespace, each with explicit values starting at zero,
 * and holds only constants, no logic.
 */
namespace GoSpreadLib
{
    using System.Runtime.InteropServices;
    using System.Security;
    
    
    /// <summary>
    /// Because PSX_NONE is zero, an unassigned ECellPosX field reads as PSX_NONE; ECellPosY works
    /// the same way with PSY_NONE.
    /// </summary>
    public enum ECellPosX
    {
        
        PSX_NONE = 0,
        
        PSX_CENTER = 1,
        
        PSX_LEFT = 2,
        
        PSX_RIGHT = 3,
    }
    
    public enum ECellPosY
    {
        
        PSY_NONE = 0,
        
        PSY_CENTER = 1,
        
        PSY_TOP = 2,
        
        PSY_BOTTOM = 3,
    }
    
    /// <summary>
    /// GuidAttribute gives this enum a fixed GUID when it is exposed to COM.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("236DF76D-02E1-4620-A0C2-943E87A343D1")]
    public enum ECellType
    {
        
        /// <summary>
        /// Being zero, CT_Header is also the value of default(ECellType).
        /// </summary>
        CT_Header = 0,
        
        CT_String = 1,
        
        CT_Number = 2,
        
        CT_ComboBox = 3,
        
        CT_CheckBox = 4,
        
        CT_Button = 5,
        
        CT_Picture = 6,
    }
    
    public enum ECursorMoveMode
    {
        
        CM_NEXT = 0,
        
        CM_RIGHT = 1,
        
        CM_DOWN = 2,
        
        CM_RIGHT_EDGE = 3,
        
        CM_DOWN_EDGE = 4,
        
        CM_DOWN_NEXT = 5,
    }
    
    public enum EDefaultMenuType
    {
        
        DEF_MENU_NONE = 0,
        
        DEF_MENU_COPYCUTPASTE = 1,
    }
}
