namespace Math3D
{
    /// <summary>
    /// Homogeneous point for Matrix4.Multiply; W = 1 lets the matrix's translation apply.
    /// </summary>
    public struct Vector4
    {
        public double X, Y, Z, W;
    }
}
