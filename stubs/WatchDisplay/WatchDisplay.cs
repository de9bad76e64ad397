// Stand-in for the interop types of the gauge ActiveX control (WatchDisplay); there is no COM here, so no gauge object is ever created.
namespace WatchDisplay
{
    public enum Type_Num { }

    public interface _Watch
    {
        bool PrpEnabled { get; }
        string PrpName { get; }
        Type_Num PrpType { get; }
        int PrpStart { get; }
        int PrpStop { get; }
        int PrpBigNum { get; }
        int PrpSmallNum { get; }
        int PrpMin { get; }
        int PrpMax { get; }
        string PrpFlag { get; }
        string PrpUnit { get; }
        string PrpValue { get; }
    }

    public interface __Watch { }
}
