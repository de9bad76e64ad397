// Stand-in for DirectX 7 for VB (DxVBLib): only the display-mode query the program makes, answered from the screen it runs on.
using System.Windows.Forms;

namespace DxVBLib
{
    public enum CONST_DDEDMFLAGS { DDEDM_DEFAULT = 0 }

    public struct DDPIXELFORMAT
    {
        public int lRGBBitCount;
    }

    public struct DDSURFACEDESC2
    {
        public int lWidth;
        public int lHeight;
        public int lRefreshRate;
        public DDPIXELFORMAT ddpfPixelFormat;
    }

    public class DirectDrawEnumModes { }

    public interface DirectDraw7
    {
        DirectDrawEnumModes GetDisplayModesEnum(CONST_DDEDMFLAGS flags, ref DDSURFACEDESC2 ddsd);
        void GetDisplayMode(ref DDSURFACEDESC2 ddsd);
    }

    public interface DirectX7
    {
        DirectDraw7 DirectDrawCreate(string guid);
    }

    public class DirectX7Class : DirectX7
    {
        public DirectDraw7 DirectDrawCreate(string guid) { return new DirectDraw(); }
    }

    class DirectDraw : DirectDraw7
    {
        /// <summary>
        /// Ignores its arguments and lists no modes, while DirectDraw enumerates the supported
        /// display modes.
        /// </summary>
        public DirectDrawEnumModes GetDisplayModesEnum(CONST_DDEDMFLAGS flags, ref DDSURFACEDESC2 ddsd) { return new DirectDrawEnumModes(); }

        /// <summary>
        /// Leaves lRefreshRate unchanged, while DirectDraw also reports the current refresh rate.
        /// </summary>
        public void GetDisplayMode(ref DDSURFACEDESC2 ddsd)
        {
            Screen screen = Screen.PrimaryScreen;
            ddsd.lWidth = screen.Bounds.Width;
            ddsd.lHeight = screen.Bounds.Height;
            ddsd.ddpfPixelFormat.lRGBBitCount = screen.BitsPerPixel;
        }
    }
}
