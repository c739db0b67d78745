namespace ObdaVia {

	/// <summary>
	/// The built-in effects of TGImageEngine.EffectImage.
	/// </summary>
	public enum ImageMode {
		GrayScale,
		Negative,
		Sepia
	}

}
