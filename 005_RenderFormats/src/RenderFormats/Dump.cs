/*
 * Exposes a StartUp flag whose getter always returns true and whose setter discards any assigned
 * value.
 */
namespace RenderFormats
{
	public static class Dump
	{
		public static bool StartUp { get => true; set {  } }
	}
}
