using System;
using System.Diagnostics;

namespace mlwebcrawl{
	/// <summary>
	/// Pulls the number in front of a unit string by walking back from the unit to the nearest
	/// double quote.
	/// </summary>
	public class SearchForResults{
		private string helpString = "";
		private int startPos;
		private int endPos;
		private string lastError = "";
		
		public string getPascals(string theResultString){
			// If the unit is absent IndexOf gives -1, the scan starts below zero, Substring throws
			// and "" is returned with the error kept.
			endPos = theResultString.IndexOf("Pa s");
        	startPos = endPos;
        	do{
        		startPos--;
        		try{
        			helpString = theResultString.Substring(startPos,1);
        		}catch(ArgumentOutOfRangeException aorex){
					lastError = aorex.ToString();
					return "";        			
        		}
        	}while(helpString !="\"");
        	// Takes the text between the quote and the unit, e.g. "1.5&nbsp;10^-3 " for a
        	// viscosity.
        	helpString = theResultString.Substring(startPos+1,endPos-startPos-1);
        	helpString = stripStringToFloating(helpString);
        	return helpString;

		}//getPascals
		
		public string getKgPerCubicMeter(string theResultString){
			Debug.Print("kg\\/m^3");
			// The unit is searched with an escaped slash, as it appears in the page text.
			endPos = theResultString.IndexOf("kg\\/m^3");
        	startPos = endPos;
        	do{
        		startPos--;
        		try{
        			helpString = theResultString.Substring(startPos,1);
        		}catch(ArgumentOutOfRangeException aorex){
					lastError = aorex.ToString();
					return "";        			
        		}
        	}while(helpString !="\"");
        	// Unlike getPascals, the raw text is returned without exponent rewriting.
        	helpString = theResultString.Substring(startPos+1,endPos-startPos-1);
        	return helpString;
		}//getKgPerCubicMeter
		
		private string convertToDecPointString(string numString, int digits, string separator){
			//this function rearranges a double number string that has a prefix
			//for something like 10e-3 to a decimalpoint base string with leading zeros
			//note that the decimal point as in 646.18e0 is not considered as having a prefix
			string rString = "";
			int cPoint = 0;
			int cPointBefore = 0;
			int i;
			// A null or empty separator defaults to ".".
			if(string.IsNullOrEmpty(separator)) separator = ".";
			if(digits<0){//prefix is negative --> dig zeros and insert point before number string
				//take the current point of the string
				cPoint = numString.IndexOf(separator);
				//the length is after the shift point
				cPointBefore = numString.Length -(cPoint+1);
				//make the digits absolute
				digits = -digits;
				//subtract the length to calculate how many zeros to put into the string
				digits -= cPointBefore;
				//shift the decimal point by removing the separator
				numString = numString.Remove(cPoint,1);
				//set the new string to be returned
				rString = numString;
				//insert the needed number of leading zeros
				for (i = 0;i <= digits;i++){
					rString = "0" + rString;
				}
				//insert the separator before the result string
				rString = separator + rString;
			}else{
				if(digits>0){//prefix is positive --> dig zeros and append them to the string
					//take the current point of the string
					cPoint = numString.IndexOf(separator);
					//the length is number of digits before the shift point
					cPointBefore = cPoint;
					//subtract the length to calculate how many zeros to put into the string
					digits -= cPointBefore;
					//shift the decimal point by removing the separator
					numString = numString.Remove(cPoint,1);
					//set the new string to be returned
					rString = numString;
					//append the needed number of trailing zeros
					for (i = 0; i<=digits;i++){
						rString = rString + "0";
					}
				}else{//prefix is zerodigits --> leave as it is
					rString = numString;
				}
			}
			return rString;
		}//convertToDecPointString(string numString, int digits, string separator)
		
		private string stripStringToFloating(string orig){
			//string orig = "4.21792e0&nbsp;kg^2/m" --> "4.21792E2/m"
			string helpString = "";
        	string lastpart = "";
        	string firstpart = "";
        	try{
        		int pos = orig.IndexOf(";");
        		lastpart = orig.Substring(pos+1,orig.Length-pos-1);
        		pos = orig.IndexOf("&");
        		// A missing '&' gives a negative length, so Substring throws and "ERROR" is
        		// returned.
        		firstpart = orig.Substring(0,pos);
				pos = lastpart.IndexOf("^");
				string prefix = lastpart.Substring(pos+1, lastpart.Length-pos-1);
				helpString = firstpart+"E"+prefix;
			}catch(Exception ex){
				lastError = ex.ToString();
				helpString = "ERROR";
			}
        	return helpString;
		}
		
		public string getLastError(){
			return lastError;	
		}
	}//of class SearchForResults
}//of namespace mlwebcrawl
