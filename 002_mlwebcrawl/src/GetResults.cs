/*
 * Looks up a medium's density and viscosity on Wolfram|Alpha. Each query fetches a page through
 * the inherited retrieveURL. A SearchForResults instance cuts the number out of the page text, and
 * the value is parsed and stored under its unit in one shared dictionary. getTheResults builds
 * both query URLs from the medium, pressure and temperature strings, so the three setters must run
 * before it. When a value is missing, lastError takes the searcher's error unless the fetch itself
 * failed.
 */
using System;
using System.Collections.Generic;
using System.Globalization;

namespace mlwebcrawl{
	public class GetResults: InetGet{
		//Example for wolframalpha
		//http://www.wolframalpha.com/input/?i=density+(EG+C3+over+C2)+at+3000 kPa+and+285.15 Kelvin
		private string temperature = "";
		private string pressure = "";
		private string medium = "";
		string densityUrl = "http://www.wolframalpha.com/input/?i=density+";
		string viscosityUrl = "http://www.wolframalpha.com/input/?i=viscosity+";
		string pressureUnit = " kpa+";
		string temperatureUnit = "+deg C";

		/// <summary>
		/// One dictionary serves every call: each public get method clears it first and returns
		/// this same instance, so a dictionary returned earlier is emptied by the next call.
		/// Clearing also keeps Add from meeting a key twice.
		/// </summary>
		private Dictionary<string,double> theResults = new Dictionary<string,double>();
		private CultureInfo usCulture = new CultureInfo("en-US");
		
		private SearchForResults searcher = new SearchForResults();
		
		public Dictionary<string,double> getDensityResult(string theURL){
			theResults.Clear();
			string theResultString =  retrieveURL(theURL);
			searchForDensityResults(theResultString);
			return theResults;
		}
		
		public Dictionary<string,double> getViscosityResult(string theURL){
			theResults.Clear();
			string theResultString =  retrieveURL(theURL);
			searchForViscosityResults(theResultString);
			return theResults;
		}
		
		public Dictionary<string,double> getTheResults(string theURL, string[] results){
			theResults.Clear();
			string theResultString;
			
			// The theURL argument is overwritten here. With medium "water", pressure "101" and
			// temperature "20", the query becomes ...density+water+101 kpa+20+deg C.
			theURL = densityUrl + medium + "+" + pressure + pressureUnit + temperature + temperatureUnit;
			theResultString =  retrieveURL(theURL);
			searchForDensityResults(theResultString);
			
			theURL = viscosityUrl + medium + "+" + pressure + pressureUnit + temperature + temperatureUnit;
			theResultString =  retrieveURL(theURL);
			searchForViscosityResults(theResultString);
			
			return theResults;
		}
		
		private void searchForDensityResults(string theResultString){
			string tresult = searcher.getKgPerCubicMeter(theResultString);
			if(tresult!=""){
				double num = Convert.ToDouble(tresult,usCulture);
				theResults.Add("Kg/m³", num);
				System.Diagnostics.Debug.Print(tresult+" "+num);
			}else if(theResultString != ERROR_INFO){
				// A failed fetch keeps its own error; only a page without the value gets the searcher's.
				setLastError(searcher.getLastError());
			}
		}
		
		private void searchForViscosityResults(string theResultString){
			string tresult = searcher.getPascals(theResultString);
			if(tresult!="" && tresult!=ERROR_INFO){
				double num = Convert.ToDouble(tresult,usCulture);
				theResults.Add("Pa s", num);
				System.Diagnostics.Debug.Print(tresult+" "+num);
			}else if(theResultString != ERROR_INFO){
				// A failed fetch keeps its own error; only a page without the value gets the searcher's.
				setLastError(searcher.getLastError());
			}
		}
		
		public void setTemperature(string temp){
			temperature = temp;
		}
		
		public void setPressure(string press){
			pressure = press;
		}
		
		public void setMedium(string med){
			medium = med;
		}
	}
}
