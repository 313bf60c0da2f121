using System;


namespace Math3D {
	/// <summary> This class represents a point in 3d space. </summary>
	public class Point3d 
	{
		private float 		x;
		private float 		y;
		private float 		z;

		/// <summary> Plus operator takes a vector and a point 
		/// to determine a new point </summary>
		public static Point3d operator + (Point3d point, Vector3 vec) 
		{
			// The result is a new point; neither operand is changed.
			return new Point3d(point.X + (float) vec.X, point.Y + (float) vec.Y,
				point.Z + (float) vec.Z);
		}
		
		/// <summary> Minus operator takes two points 
		/// to determine the vector between them </summary>
		public static Vector3 operator - (Point3d point1, Point3d point2) 
		{
			return new Vector3(point1.X - point2.X, point1.Y - point2.Y,
				point1.Z - point2.Z);
		}

		/// <summary> Returns an invalid point object </summary>
		public static Point3d Invalid() {
			// NaN marks the point as invalid; IsValid checks this. NaN never compares equal, even
			// to itself.
			return new Point3d(Single.NaN, Single.NaN, Single.NaN);
		}

		/// <summary> Property for returning x coordinate </summary>
		public float X {
			get { return x; }
			set { x = value; }
		}

		/// <summary> Property for returning y coordinate </summary>
		public float Y {
			get { return y; }
			set { y = value; }
		}

		/// <summary> Property for returning z coordinate </summary>
		public float Z {
			get { return z; }
			set { z = value; }
		}

		/// <summary> Default constructor, initializes a point at origo </summary>
		public Point3d() {
			x = 0;
			y = 0;
			z = 0;
		}


		/// <summary>
		/// Creates a new point with the specified coordinates.
		/// </summary>
		/// <param name="x">X-coordinate of new point</param>
		/// <param name="y">Y-coordinate of new point</param>
		/// <param name="z">Z-coordinate of new point</param>
		public Point3d(float x, float y, float z) {
			// Coordinates are stored as given; NaN or infinity is not rejected.
			this.x = x;
			this.y = y;
			this.z = z;
		}
		
		/// <summary> Returns true if point is a valid point
		///  i.e. NaN's are invalid. </summary>
		public bool IsValid() {
			if (Single.IsNaN(x) || Single.IsNaN(y) || Single.IsNaN(z))
				return false;
			else
				return true;
		}

	}
}
